''' <summary>
''' Checks the settings panel settei: values set there reach the form at once and come back the same
''' after a restart from 設定.txt, bad or empty entries in that file fall back, and the information
''' tab shows its texts.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub SettingsAreSavedOnLeavingAndReadBackAfterARestart()
        Using place As New Workplace()
            ' The extra folder must exist before the form opens so ComboBox2 can offer it.
            Directory.CreateDirectory(Path.Combine(place.Main, "新分類"))
            Dim template = Path.Combine(place.Folder, "見積書.txt")
            File.WriteAllText(template, "")
            Dim form = place.Open()
            Click(form.Button3)
            Assert.True(form.settei.Visible)
            form.TextBox3125.Text = "テスト"
            form.TextBox3103.Text = "見積書"
            ' The handler types the template path into OpenFileDialog1 once it shows; Button103
            ' then puts the result in TextBox3104.
            Using New Dialogs(Sub(dialog) Pick(form.OpenFileDialog1, template))
                Click(form.Button103)
            End Using
            form.TextBox3118.Text = place.Folder
            Click(form.Button116b)
            form.RadioButton2.Checked = True
            ' Clicking TextBox3119 shows ComboBox2 with the main folder's subfolders; choosing one
            ' fills the box, hides the list and renames TabPage1.
            Click(form.TextBox3119)
            Assert.True(form.ComboBox2.Visible)
            Assert.Contains("新分類", form.ComboBox2.Items.Cast(Of String))
            form.ComboBox2.Text = "新分類"
            Assert.Equal("新分類", form.TextBox3119.Text)
            Assert.False(form.ComboBox2.Visible)
            Click(form.Button1)
            ' Round 1 checks the live form, round 2 a form reopened from what was saved, so every
            ' value must survive the save.
            For round = 1 To 2
                Assert.Equal({"テスト", "テスト", "見積書", "新分類"}, {form.Text, form.Label1.Text, form.shorui1.Text, form.TabPage1.Text})
                Assert.Equal({template, place.Folder, "http://www.mapfan.com/"}, {form.TextBox3104.Text, form.TextBox3118.Text, form.TextBox3124.Text})
                Assert.True(form.RadioButton2.Checked)
                form.Close()
                Application.DoEvents()
                form = place.Open()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MissingCategoriesAreClearedAndEmptyCaptionsGetDefaults()
        Using place As New Workplace()
            ' These lines come after the ones Workplace wrote, so サブフォルダ2 is read as the missing
            ' 消えた分類, which clears TabPage2 and TextBox3120 instead of keeping 取引先; the empty
            ' 書類ボタン1 and 地図サイト fall back to 書類1 and a default map address.
            File.AppendAllLines(Path.Combine(place.Folder, "設定.txt"), {"サブフォルダ2:消えた分類", "書類ボタン1:", "地図サイト:"}, Text.Encoding.Default)
            Dim form = place.Open()
            Assert.Equal({"", "", "書類1", "書類1"}, {form.TabPage2.Text, form.TextBox3120.Text, form.TextBox3103.Text, form.shorui1.Text})
            Assert.Equal("http://maps.google.co.jp/maps?hl=ja&tab=wl", form.TextBox3124.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InfoTabShowsTheVersionTooltipAndHelp()
        Using place As New Workplace()
            Dim form = place.Open()
            Click(form.Button3)
            Assert.Equal("1.06", form.Label40.Text)
            Assert.Equal("当ソフトはサンプル工房が全権留保しています。", form.ToolTip1.GetToolTip(form.PictureBox1))
            Assert.StartsWith("【使い方】", form.TextBox2.Text)
            ' Clicking Label34 hands Process1 a web address; only StartInfo.FileName is checked.
            Click(form.Label34)
            Assert.Equal("http://www.softmaker.example/soft/100.html", form.Process1.StartInfo.FileName)
        End Using
    End Sub
End Class
