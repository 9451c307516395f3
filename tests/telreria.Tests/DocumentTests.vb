Imports System.Text.RegularExpressions

''' <summary>
''' Exercises the customer's document area: copying template files into its 書類 folder, picking a
''' template through the file dialog, refusing bad templates, making missing folders and opening
''' listed items. Each test builds a Workplace, registers 顧客01 under 一般顧客 and opens it by clicking
''' the first row label, Label101, before driving the buttons. The tests then check the folder on
''' disk, the document list or the target Process1 was given.
''' </summary>
Public Class DocumentTests
    ''' <summary>
    ''' Returns the opened form and hands the customer folder back through folder, so a test can
    ''' look inside its 書類 subfolder.
    ''' </summary>
    Private Shared Function OpenCustomer(ByVal place As Workplace, ByRef folder As String) As telreria.Form1
        folder = place.Customer("一般顧客", "顧客01", Now)
        Dim form = place.Open()
        Click(form.Label101)
        Return form
    End Function

    ''' <summary>
    ''' Writes the template into the working folder's ひな形 subfolder with its own name as content and
    ''' returns the full path; CreateDirectory does nothing when the folder exists, so repeated
    ''' calls are fine.
    ''' </summary>
    Private Shared Function Template(ByVal place As Workplace, ByVal name As String) As String
        Dim folder = Directory.CreateDirectory(Path.Combine(place.Folder, "ひな形")).FullName
        File.WriteAllText(Path.Combine(folder, name), name)
        Return Path.Combine(folder, name)
    End Function

    <Fact>
    Public Sub TemplatesAreCopiedWithTheCustomerAndTimeInTheirName()
        Using place As New Workplace()
            Dim folder As String = Nothing
            Dim form = OpenCustomer(place, folder)
            Template(place, "見積書.txt")
            ' This path is typed with a backslash separator, as a user would enter it, while the
            ' second one uses the path Template returns; both must lead to a copy.
            form.TextBox3104.Text = place.Folder & "\ひな形\見積書.txt"
            form.TextBox3106.Text = Template(place, "請求書.txt")
            Click(form.shorui1)
            Click(form.shorui2)
            Dim copies = Directory.GetFiles(Path.Combine(folder, "書類")).Select(Function(file) Path.GetFileName(file)).ToArray()
            ' A copy is named template base name, underscore, customer name, underscore, fourteen
            ' digits for the copy time, then the template's extension.
            Assert.Contains(copies, Function(name) Regex.IsMatch(name, "^見積書_顧客01_\d{14}\.txt$"))
            Assert.Contains(copies, Function(name) Regex.IsMatch(name, "^請求書_顧客01_\d{14}\.txt$"))
            ' Each copy is also listed in ListView1, so two copies give two rows.
            Assert.Equal(2, form.ListView1.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub OtherPicksATemplateFromTheOtherFolder()
        Using place As New Workplace()
            Dim folder As String = Nothing
            Dim form = OpenCustomer(place, folder)
            Dim picked = Template(place, "注文書.txt")
            ' TextBox3118 is the folder the other-template button starts from; the handler types
            ' the full path into OpenFileDialog1 and presses its open button once the dialog
            ' shows.
            form.TextBox3118.Text = Path.GetDirectoryName(picked)
            Using New Dialogs(Sub(dialog) Pick(form.OpenFileDialog1, picked))
                Click(form.shorui8)
            End Using
            Assert.Single(Directory.GetFiles(Path.Combine(folder, "書類"), "注文書_顧客01_*.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub MissingTemplatesAndOnesWithoutExtensionAreRefused()
        Using place As New Workplace()
            Dim folder As String = Nothing
            Dim form = OpenCustomer(place, folder)
            form.TextBox3104.Text = Path.Combine(place.Folder, "ない.txt")
            form.TextBox3106.Text = Template(place, "拡張子なし")
            ' A missing file and a file without an extension each give one message, in button
            ' order, and neither button makes the 書類 folder.
            Using answers As New Dialogs()
                Click(form.shorui1)
                Click(form.shorui2)
                Assert.Equal({"指定されたファイルはありませんでした。設定しなおしてください。",
                              "拡張子のないファイルなので開けませんでした。設定しなおしてください。"}, answers.Messages)
            End Using
            Assert.False(Directory.Exists(Path.Combine(folder, "書類")))
        End Using
    End Sub

    <Fact>
    Public Sub OpeningFoldersMakesThemWhenMissing()
        Using place As New Workplace()
            Dim folder As String = Nothing
            Dim form = OpenCustomer(place, folder)
            ' Opening itself is the Windows shell's; under Mono Process.Start throws after the folder is made.
            Record.Exception(Sub() Click(form.Button202))
            Record.Exception(Sub() Click(form.Button203))
            ' Both folders must exist whatever the open step that follows their creation did.
            Assert.True(Directory.Exists(Path.Combine(folder, "書類")))
            Assert.True(Directory.Exists(Path.Combine(folder, "写真")))
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickOpensAFolderItemFirstThenAFile()
        Using place As New Workplace()
            Dim folder = place.Customer("一般顧客", "顧客01", Now)
            Directory.CreateDirectory(Path.Combine(folder, "書類", "見積"))
            Directory.CreateDirectory(Path.Combine(folder, "写真"))
            File.WriteAllText(Path.Combine(folder, "写真", "外観写真.jpg"), "")
            Dim form = place.Open()
            Click(form.Label101)
            ' The expected paths are joined with backslashes and a trailing separator, so they
            ' match only if the program builds paths the same way.
            Dim customer = place.Main & "\一般顧客\顧客01\"
            form.ListView1.Items(0).Selected = True
            DoubleClick(form.ListView1)
            ' A folder row in ListView1 is handed to Process1 as the folder path; a file row in
            ' ListView2 as the file path.
            Assert.Equal(customer & "書類\見積", form.Process1.StartInfo.FileName)
            form.ListView2.Items(0).Selected = True
            DoubleClick(form.ListView2)
            Assert.Equal(customer & "写真\外観写真.jpg", form.Process1.StartInfo.FileName)
        End Using
    End Sub
End Class
