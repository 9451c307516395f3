' Holds the main form's controls and shared state, and handles its simpler events. The radio
' buttons and paging labels call 顧客リスト and share the MainNo counter. Double-clicks in the two list
' views open an item from the current customer's 書類 or 写真 folder, with paths built from MainF plus
' the two text boxes. The date picker and check box control date editing and the unsaved-changes
' flag.
Imports System.IO.File
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox201 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Captured when the form instance is created, so it records the working directory at that
    ''' moment and not any later change.
    ''' </summary>
    Public Cltdir As String = System.IO.Directory.GetCurrentDirectory() 'カレントディレクトリ初期化
    ''' <summary>
    ''' Root of every document path built below; it has no initializer, so it is Nothing until
    ''' assigned, and string concatenation then treats it as empty.
    ''' </summary>
    Private MainF As String
    ''' <summary>
    ''' Paging offset shared by the radio buttons and the paging labels; the labels move it in steps
    ''' of 5.
    ''' </summary>
    Private MainNo As Integer = 1
    Private SubF01 As String = ""
    Private SubF02 As String = ""
    Private SubF03 As String = ""
    Private SubF04 As String = ""
    Private SubF05 As String = ""
    Private ch As Boolean '未保存の変更を示すフラグ
    Private ch2 As Boolean = False
    Private txt201 As String '読み込んだ顧客名称
    Private No3 As Integer 'ComboBox2 が埋める分類の欄

    ''' <summary>
    ''' Hides the four panels before one of them is shown.
    ''' </summary>
    Private Sub vsb()
        atesaki.Visible = False
        shinki.Visible = False
        settei.Visible = False
        sentaku.Visible = False
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Runs 顧客リスト for categories 1 to 5 with 0 as the second argument, where the other radio
        ' handler passes 1. MainNo is reset to 1 before every call, so each call starts from 1
        ' whatever the previous call left, and once more after the last call.
        MainNo = 1 : Call 顧客リスト(1, 0)
        MainNo = 1 : Call 顧客リスト(2, 0)
        MainNo = 1 : Call 顧客リスト(3, 0)
        MainNo = 1 : Call 顧客リスト(4, 0)
        MainNo = 1 : Call 顧客リスト(5, 0)
        MainNo = 1
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        MainNo = 1 : Call 顧客リスト(1, 1)
        MainNo = 1 : Call 顧客リスト(2, 1)
        MainNo = 1 : Call 顧客リスト(3, 1)
        MainNo = 1 : Call 顧客リスト(4, 1)
        MainNo = 1 : Call 顧客リスト(5, 1)
        MainNo = 1
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Any date change marks the form as having unsaved changes.
        ch = True
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The date can be edited only while the box is checked.
        If CheckBox1.Checked = True Then
            DateTimePicker1.Enabled = True
        Else
            DateTimePicker1.Enabled = False
        End If
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ListView1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDoubleClick
        Dim filenameList As String
        Dim filenameDir As String
        ' Builds the path MainF\TextBox202\TextBox201\書類\ followed by the selected item's text.
        filenameList = MainF & "\" & TextBox202.Text & "\" & TextBox201.Text & "\書類\" & ListView1.SelectedItems.Item(0).Text
        ' Drops the last six characters to test for a folder with that shorter name; e.g. item
        ' text "AB123456" gives a folder candidate ending in "\書類\AB". The folder is checked
        ' first, so it wins over a file with the full name.
        filenameDir = filenameList.Substring(0, filenameList.Length - 6)
        ' Error suppression starts only here, so it covers the existence checks and the process
        ' start but not the path building above; if neither path exists, nothing happens.
        On Error Resume Next

        If Directory.Exists(filenameDir) Then
            Process1.StartInfo.FileName = filenameDir
            Process1.Start()
        ElseIf File.Exists(filenameList) Then
            Process1.StartInfo.FileName = filenameList
            Process1.Start()
        End If
    End Sub

    Private Sub ListView2_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView2.MouseDoubleClick
        Dim filenameList As String
        Dim filenameDir As String
        ' Same logic as the ListView1 handler, but under the 写真 folder.
        filenameList = MainF & "\" & TextBox202.Text & "\" & TextBox201.Text & "\写真\" & ListView2.SelectedItems.Item(0).Text
        filenameDir = filenameList.Substring(0, filenameList.Length - 6)
        On Error Resume Next

        If Directory.Exists(filenameDir) Then
            Process1.StartInfo.FileName = filenameDir
            Process1.Start()
        ElseIf File.Exists(filenameList) Then
            Process1.StartInfo.FileName = filenameList
            Process1.Start()
        End If
    End Sub


    Private Sub Label34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.Click
        ' A failure to launch the page is ignored.
        On Error Resume Next
        Process1.StartInfo.FileName = "http://www.softmaker.example/soft/100.html"
        Process1.Start()
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label45.Click, Label46.Click, Label48.Click, Label50.Click, Label52.Click
        Dim LL As System.Windows.Forms.Label
        LL = CType(sender, System.Windows.Forms.Label)
        ' Pages back by five; the clicked label's Tag must hold an integer category number, which
        ' is passed with 0 as the second argument.
        MainNo = MainNo - 5
        Call 顧客リスト(CInt(LL.Tag.ToString), 0)
    End Sub

    Private Sub label_Click2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label44.Click, Label47.Click, Label49.Click, Label51.Click, Label53.Click
        Dim LL As System.Windows.Forms.Label
        LL = CType(sender, System.Windows.Forms.Label)
        ' Pages forward by five and otherwise matches label_Click.
        MainNo = MainNo + 5
        Call 顧客リスト(CInt(LL.Tag.ToString), 0)
    End Sub
End Class
