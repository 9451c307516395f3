''' <summary>
''' Tests the customer record: reading an info file into the fields and listings, saving edits,
''' renames, name refusals and the save prompt on closing. OpenCustomer builds 顧客03 with a document,
''' a photo and a full info file, plus an older 顧客01, so 顧客03 is the first row and a rename can
''' clash. Info files are key:value lines, read and written here with Encoding.Default, and the 備考
''' text continues on the lines after its key.
''' </summary>
Public Class RecordTests
    Private Shared Function Info(ByVal place As Workplace, ByVal name As String) As String
        Return Path.Combine(place.Main, "一般顧客", name, name & "_情報.txt")
    End Function

    Private Shared Function OpenCustomer(ByVal place As Workplace) As telreria.Form1
        ' 顧客03 (May) is newer than 顧客01 (April), so it is the first row and Label101 opens it.
        Dim folder = place.Customer("一般顧客", "顧客03", New DateTime(2026, 5, 1, 9, 30, 0))
        place.Customer("一般顧客", "顧客01", New DateTime(2026, 4, 1, 9, 30, 0))
        Directory.CreateDirectory(Path.Combine(folder, "書類"))
        Directory.CreateDirectory(Path.Combine(folder, "写真"))
        File.WriteAllText(Path.Combine(folder, "書類", "見積書.txt"), "")
        File.WriteAllText(Path.Combine(folder, "写真", "外観.jpg"), "")
        File.WriteAllLines(Info(place, "顧客03"), {"名称:顧客03", "住所:東京都", "電話:03-1111", "ファクス:03-2222",
            "地図:http://map.example/", "備考:一行目", "二行目"}, Text.Encoding.Default)
        ' Adding subfolders and files changes the folder's write time, so it is set again
        ' afterwards; DateTimePicker1 must show this value.
        Directory.SetLastWriteTime(folder, New DateTime(2026, 5, 1, 9, 30, 0))
        Dim form = place.Open()
        Click(form.Label101)
        Return form
    End Function

    <Fact>
    Public Sub OpeningACustomerFillsItsFieldsListingsAndDate()
        Using place As New Workplace()
            Dim form = OpenCustomer(place)
            Assert.True(form.atesaki.Visible)
            Assert.Equal({"顧客03", "一般顧客", "東京都", "03-1111", "03-2222", "http://map.example/"},
                         {form.TextBox201.Text, form.TextBox202.Text, form.TextBox203.Text, form.TextBox204.Text, form.TextBox205.Text, form.TextBox207.Text})
            ' 備考 covers its own line and the next; Take(2) ignores any trailing line break in the
            ' box.
            Assert.Equal({"一行目", "二行目"}, form.TextBox206.Lines.Take(2))
            Assert.Equal("見積書.txt", form.ListView1.Items(0).Text)
            Assert.Equal("外観.jpg", form.ListView2.Items(0).Text)
            Assert.Equal(New DateTime(2026, 5, 1, 9, 30, 0), form.DateTimePicker1.Value)
        End Using
    End Sub

    <Fact>
    Public Sub AFolderWithoutInfoFileOpensWithDefaultsAndKeepsThePickersDate()
        Using place As New Workplace()
            ' With no info file, the name comes from the folder and address and phone keep their
            ' placeholders 住所 and 電話.
            Dim folder = place.Customer("一般顧客", "情報なし", Now)
            Dim form = place.Open()
            Click(form.Label101)
            Assert.Equal({"情報なし", "住所", "電話"}, {form.TextBox201.Text, form.TextBox203.Text, form.TextBox204.Text})
            ' CheckBox1 enables DateTimePicker1, and saving then sets the folder's write time to
            ' the picked value.
            form.CheckBox1.Checked = True
            Assert.True(form.DateTimePicker1.Enabled)
            form.DateTimePicker1.Value = New DateTime(2025, 12, 24, 18, 0, 0)
            Using answers As New Dialogs()
                ' Leaving asks once; the first button saves, which writes the info file.
                Click(form.Button1)
                Assert.Single(answers.Messages)
            End Using
            Assert.True(File.Exists(Path.Combine(folder, "情報なし_情報.txt")))
            Assert.Equal(New DateTime(2025, 12, 24, 18, 0, 0), Directory.GetLastWriteTime(folder))
        End Using
    End Sub

    <Fact>
    Public Sub ASavedEditIsReadBackTheSame()
        Using place As New Workplace()
            Dim form = OpenCustomer(place)
            ' Two rounds of save and reopen show a saved file reads back to the same fields, and a
            ' repeated save neither loses nor repeats the 備考 lines.
            For Each phone In {"03-9999", "03-8888"}
                form.TextBox204.Text = phone
                Using New Dialogs()
                    Click(form.Button1)
                End Using
                Click(form.Label101)
            Next
            Dim lines = File.ReadAllLines(Info(place, "顧客03"), Text.Encoding.Default)
            Assert.Contains("電話:03-8888", lines)
            ' After two rewrites the remark is still the last two lines of the file.
            Assert.Equal({"備考:一行目", "二行目"}, lines.Skip(lines.Length - 2))
            Assert.Equal({"顧客03", "東京都", "03-8888"}, {form.TextBox201.Text, form.TextBox203.Text, form.TextBox204.Text})
            ' The two 備考 lines are joined with CRLF in the multi-line box.
            Assert.Equal("一行目" & vbCrLf & "二行目", form.TextBox206.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ARenameMovesTheFolderAndTheInfoFile()
        Using place As New Workplace()
            Dim form = OpenCustomer(place)
            form.TextBox201.Text = "顧客10"
            ' Yes answers the rename question, so the folder and its info file move to the new
            ' name.
            Using New Dialogs(DialogResult.Yes)
                Click(form.Button1)
            End Using
            Assert.False(Directory.Exists(Path.Combine(place.Main, "一般顧客", "顧客03")))
            Assert.Contains("名称:顧客10", File.ReadAllLines(Info(place, "顧客10"), Text.Encoding.Default))
        End Using
    End Sub

    <Fact>
    Public Sub ExistingAndEmptyNamesAreRefused()
        Using place As New Workplace()
            Dim form = OpenCustomer(place)
            ' Renaming onto the existing 顧客01 is refused even after Yes: the name box returns to
            ' 顧客03 and no info file is written into 顧客01.
            form.TextBox201.Text = "顧客01"
            Using answers As New Dialogs(DialogResult.Yes)
                Click(form.Button1)
                Assert.Contains("同じ名称が存在します。別の名称を入力してください…", answers.Messages)
            End Using
            Assert.Equal("顧客03", form.TextBox201.Text)
            Assert.False(File.Exists(Info(place, "顧客01")))
            Assert.True(File.Exists(Info(place, "顧客03")))

            ' An empty name gets only its message, the old name comes back and the record stays
            ' open.
            form.TextBox201.Text = ""
            Using answers As New Dialogs()
                Click(form.Button1)
                Assert.Equal({"任意の名称を入れてください・・・"}, answers.Messages)
            End Using
            Assert.Equal("顧客03", form.TextBox201.Text)
            Assert.True(form.atesaki.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingWithAnEditAsksAndSaves()
        Using place As New Workplace()
            Dim form = OpenCustomer(place)
            form.TextBox203.Text = "大阪府"
            Using answers As New Dialogs()
                ' Closing with an unsaved address asks once and saves; DoEvents lets the close run
                ' to its end before the checks.
                form.Close()
                Application.DoEvents()
                Assert.Single(answers.Messages)
            End Using
            Assert.Contains("住所:大阪府", File.ReadAllLines(Info(place, "顧客03"), Text.Encoding.Default))
            Assert.True(File.Exists(Path.Combine(place.Folder, "設定.txt")))
        End Using
    End Sub
End Class
