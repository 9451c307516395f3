' Lets the user choose the main folder. Button1 fills the text box from a folder dialog. Button2
' creates the folder once the user confirms, adds five fixed subfolders and writes 設定.txt into the
' startup directory before closing. Cltdir, read at load, is where the settings file is written
' and the directory restored on close. If the settings file is missing there when the form closes,
' the whole application ends.
Imports System.IO.File
Imports System.IO
Imports System.Text
Public Class Form2
    ''' <summary>
    ''' Overwritten in Form2_Load, so the load-time directory is the one used.
    ''' </summary>
    Public Cltdir As String = System.IO.Directory.GetCurrentDirectory() 'カレントディレクトリ初期化
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim newDir As String = TextBox1.Text
        ' An empty entry is rejected, and the box is reset to the current working directory.
        If TextBox1.Text = "" Then
            MessageBox.Show("有効なアドレスを入力してください。", "メッセージ", MessageBoxButtons.OK)
            TextBox1.Text = System.IO.Directory.GetCurrentDirectory()
            Exit Sub
        End If
        Try
            If Not System.IO.Directory.Exists(newDir) Then
                ' Cancel leaves the form open without creating anything.
                Select Case MessageBox.Show("新しく" & newDir & "のフォルダを作成しますか？。", "メッセージ", MessageBoxButtons.OKCancel)
                    Case DialogResult.OK
                        System.IO.Directory.CreateDirectory(newDir)
                    Case DialogResult.Cancel
                        Exit Sub
                End Select
            End If
            ' Each subfolder is created only if it is missing, so reusing an existing folder keeps
            ' its contents.
            If Not System.IO.Directory.Exists(newDir & "\一般顧客") Then
                System.IO.Directory.CreateDirectory(newDir & "\一般顧客")
            End If
            If Not System.IO.Directory.Exists(newDir & "\取引先") Then
                System.IO.Directory.CreateDirectory(newDir & "\取引先")
            End If
            If Not System.IO.Directory.Exists(newDir & "\下請業者") Then
                System.IO.Directory.CreateDirectory(newDir & "\下請業者")
            End If
            If Not System.IO.Directory.Exists(newDir & "\" & "4") Then
                System.IO.Directory.CreateDirectory(newDir & "\" & "4")
            End If
            If Not System.IO.Directory.Exists(newDir & "\" & "5") Then
                System.IO.Directory.CreateDirectory(newDir & "\" & "5")
            End If
            ' The working directory moves to the new folder, but the settings file is still
            ' written under Cltdir.
            System.IO.Directory.SetCurrentDirectory(newDir)
            ' Overwrites the file in the system default ANSI encoding, with one "key:value" line
            ' for the main folder and one per subfolder, followed by a blank line.
            Dim sw As New StreamWriter(Cltdir & "\" & "設定.txt", False, System.Text.Encoding.Default)
            sw.WriteLine("メインフォルダ:" & newDir)
            sw.WriteLine("サブフォルダ1" & ":" & "一般顧客")
            sw.WriteLine("サブフォルダ2" & ":" & "取引先")
            sw.WriteLine("サブフォルダ3" & ":" & "下請業者")
            sw.WriteLine("サブフォルダ4" & ":" & "4")
            sw.WriteLine("サブフォルダ5" & ":" & "5")
            sw.WriteLine()
            sw.Close()
        Catch ex As Exception
            MessageBox.Show("有効なフォルダのアドレスを入力してください。", "メッセージ", MessageBoxButtons.OK)
            TextBox1.Text = newDir
            Exit Sub
        End Try

        Me.Close()

    End Sub

    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Without a settings file, End terminates the whole application, not just this form.
        If Not File.Exists(Cltdir & "\設定.txt") Then
            End
        End If
        ' Undoes the directory change made in Button2_Click.
        System.IO.Directory.SetCurrentDirectory(Cltdir)
    End Sub

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cltdir = System.IO.Directory.GetCurrentDirectory() '起動時のパスを取得
        TextBox1.Text = Cltdir
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        FolderBrowserDialog1.Description = "メインフォルダーを選択してください"
        Dim result As DialogResult = FolderBrowserDialog1.ShowDialog()
        ' Cancelling the dialog leaves the text box unchanged.
        If result = DialogResult.OK Then
            TextBox1.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub
End Class
