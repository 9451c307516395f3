''' <summary>
''' Covers registering a new customer through the shinki panel: the folder and info file it makes,
''' refusal of a duplicate or empty name, the save prompt on leaving with unsaved input, and the map
''' buttons that copy the address to the clipboard. Fill opens the panel with Button2 and types a
''' category, an address and a name. It is called again on the same form to start a second attempt.
''' </summary>
Public Class NewCustomerTests
    Private Shared Function Fill(ByVal form As telreria.Form1, ByVal name As String) As telreria.Form1
        Click(form.Button2)
        Assert.True(form.shinki.Visible)
        ' The category list holds the five tab captions from 設定.txt, in tab order.
        Assert.Equal({"一般顧客", "取引先", "下請業者", "4", "5"}, form.ComboBox1.Items.Cast(Of String))
        form.ComboBox1.Text = "取引先"
        form.TextBox0203.Text = "東京都千代田区"
        form.TextBox0201.Text = name
        Return form
    End Function

    <Fact>
    Public Sub RegisteringMakesTheFoldersAndListsTheName()
        Using place As New Workplace()
            Dim form = Fill(place.Open(), "テスト商店")
            ' TextBox1 shows the target folder as soon as the category and name are typed, before
            ' anything is saved.
            Assert.Equal("作成場所:" & place.Main & "\取引先\テスト商店", form.TextBox1.Text)
            Click(form.Button5)
            Dim folder = Path.Combine(place.Main, "取引先", "テスト商店")
            ' The info file is read with Encoding.Default, the encoding Workplace also uses for
            ' 設定.txt.
            Assert.Contains("住所:東京都千代田区", File.ReadAllLines(Path.Combine(folder, "テスト商店_情報.txt"), Text.Encoding.Default))
            Assert.True(Directory.Exists(Path.Combine(folder, "書類")) AndAlso Directory.Exists(Path.Combine(folder, "写真")))
            Assert.True(form.sentaku.Visible)
            ' After registering, the list is back and the new name is shown in Label2101.
            Assert.Equal("テスト商店", form.Label2101.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExistingAndEmptyNamesAreRefused()
        Using place As New Workplace()
            Dim folder = place.Customer("取引先", "既存", Now)
            ' The existing info file gets known content so the test can prove a refused
            ' registration leaves it untouched.
            File.WriteAllText(Path.Combine(folder, "既存_情報.txt"), "名称:既存")
            Dim form = Fill(place.Open(), "既存")
            Using answers As New Dialogs()
                Click(form.Button5)
                Assert.Equal({"同じ名称が存在します。別の名称を入力してください…"}, answers.Messages)
            End Using
            Assert.True(form.shinki.Visible AndAlso Not form.sentaku.Visible)
            Assert.Equal("名称:既存", File.ReadAllText(Path.Combine(folder, "既存_情報.txt")))

            ' An empty name gives its own message and resets the name box to the placeholder 顧客名称;
            ' 取引先 still holds only the existing folder.
            Fill(form, "")
            Using answers As New Dialogs()
                Click(form.Button5)
                Assert.Equal({"任意の名称を入れてください・・・"}, answers.Messages)
            End Using
            Assert.Equal("顧客名称", form.TextBox0201.Text)
            Assert.Equal(1, Directory.GetDirectories(Path.Combine(place.Main, "取引先")).Length)
        End Using
    End Sub

    <Fact>
    Public Sub LeavingWithUnsavedDataAsksAndSaves()
        Using place As New Workplace()
            Dim form = Fill(place.Open(), "途中の店")
            ' With no answers queued, Dialogs presses the message box's first button, which here
            ' saves the input.
            Using answers As New Dialogs()
                Click(form.Button1)
                Assert.Equal({"データを保存しますか？"}, answers.Messages)
            End Using
            Assert.True(File.Exists(Path.Combine(place.Main, "取引先", "途中の店", "途中の店_情報.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub MapButtonsPutTheAddressOnTheClipboard()
        Using place As New Workplace()
            Dim form = Fill(place.Open(), "地図の店")
            ' Button10 copies the new customer's address; Button201 on an opened customer copies
            ' TextBox203.
            Click(form.Button10)
            Assert.Equal("東京都千代田区", Clipboard.GetText())
            Using New Dialogs()
                Click(form.Button5)
            End Using
            Click(form.Label2101)
            form.TextBox203.Text = "大阪府"
            Click(form.Button201)
            Assert.Equal("大阪府", Clipboard.GetText())
        End Using
    End Sub
End Class
