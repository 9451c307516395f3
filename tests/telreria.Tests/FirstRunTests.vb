''' <summary>
''' Starts with no settings file and no main folder, so Form1 asks for the main folder through Form2
''' before it opens. The handler answers Form2 twice, first with blanks that raise a validation
''' message, then with the real path. The test then checks the five category folders, the settings
''' line and the tab captions.
''' </summary>
Public Class FirstRunTests
    <Fact>
    Public Sub FirstRunMakesTheMainFolderAndFormOneShowsItsFiveTabs()
        Using place As New Workplace(withSettings:=False)
            Dim main = place.Main
            Dim tries = 0
            ' The first try gives only spaces, which no folder path can be.
            Using answers As New Dialogs(Sub(dialog)
                                             ' Message boxes are answered by Dialogs itself, so
                                             ' only other dialogs reach here; anything that is not
                                             ' Form2 is skipped.
                                             Dim setup = TryCast(dialog, telreria.Form2)
                                             If setup Is Nothing Then Return
                                             tries += 1
                                             ' Form2 stays open after the refused first try, so
                                             ' Dialogs hands it over again on a later tick; tries
                                             ' lives outside the lambda, so that call sees 1 and
                                             ' gives the real path.
                                             setup.TextBox1.Text = If(tries = 1, "   ", main)
                                             setup.Button2.PerformClick()
                                         End Sub)
                place.Open()
                Assert.Contains("有効なフォルダのアドレスを入力してください。", answers.Messages)
            End Using
            For Each category In {"一般顧客", "取引先", "下請業者", "4", "5"}
                Assert.True(Directory.Exists(Path.Combine(main, category)), category)
            Next
            Assert.Contains("メインフォルダ:" & main, File.ReadAllLines(Path.Combine(place.Folder, "設定.txt")))
            Assert.Equal({"一般顧客", "取引先", "下請業者", "4", "5"},
                         place.Form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(page) page.Text))
        End Using
    End Sub
End Class
