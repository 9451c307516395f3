' Test helpers: a working folder for the program, and an answerer for the dialogs it opens.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A temporary working folder with a main folder, its five category folders and 設定.txt, made
''' current as the program expects.
''' </summary>
Friend Class Workplace
    Implements IDisposable
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "telreria-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Main As String = Path.Combine(Folder, "main")
    Private ReadOnly before As String = Directory.GetCurrentDirectory()
    Public Form As telreria.Form1

    Public Sub New(Optional ByVal withSettings As Boolean = True)
        Directory.CreateDirectory(Folder)
        Directory.SetCurrentDirectory(Folder)
        If Not withSettings Then Return
        For Each category In {"一般顧客", "取引先", "下請業者", "4", "5"}
            Directory.CreateDirectory(Path.Combine(Main, category))
        Next
        File.WriteAllLines(Path.Combine(Folder, "設定.txt"), {"メインフォルダ:" & Main, "サブフォルダ1:一般顧客",
            "サブフォルダ2:取引先", "サブフォルダ3:下請業者", "サブフォルダ4:4", "サブフォルダ5:5"}, Text.Encoding.Default)
    End Sub

    ''' <summary>Makes a customer folder with the given write time.</summary>
    Public Function Customer(ByVal category As String, ByVal name As String, ByVal written As DateTime) As String
        Dim folder = Path.Combine(Main, category, name)
        Directory.CreateDirectory(folder)
        Directory.SetLastWriteTime(folder, written)
        Return folder
    End Function

    ''' <summary>Starts Form1 as the program does and lets it load.</summary>
    Public Function Open() As telreria.Form1
        Form = New telreria.Form1()
        Form.Show()
        Application.DoEvents()
        Return Form
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing AndAlso Not Form.IsDisposed Then
            Using New Dialogs(DialogResult.No)
                Form.Close()
                Application.DoEvents()
            End Using
        End If
        Directory.SetCurrentDirectory(before)
        Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>
''' While alive, answers each message box with the next given answer (then with its first button)
''' and records its text; hands any other dialog to onDialog.
''' </summary>
Friend Class Dialogs
    Implements IDisposable
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As Queue(Of DialogResult)
    Private ReadOnly onDialog As Action(Of Form)
    Private WithEvents clock As New Timer With {.Interval = 50}
    Private ReadOnly handled As New HashSet(Of Form)

    Public Sub New(ByVal ParamArray answers() As DialogResult)
        Me.New(Nothing, answers)
    End Sub

    Public Sub New(ByVal onDialog As Action(Of Form), ByVal ParamArray answers() As DialogResult)
        Me.answers = New Queue(Of DialogResult)(answers)
        Me.onDialog = onDialog
        clock.Start()
    End Sub

    Private Sub clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles clock.Tick
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If open.Modal AndAlso open.Visible AndAlso handled.Add(open) Then open.BeginInvoke(Sub() Answer(open))
        Next
    End Sub

    Private Sub Answer(ByVal open As Form)
        Dim box = open.GetType()
        If box.Name = "MessageBoxForm" Then
            Messages.Add(CStr(box.GetField("msgbox_text", Hidden).GetValue(open)))
            If answers.Count > 0 Then
                open.DialogResult = answers.Dequeue()
            Else
                CType(box.GetField("buttons", Hidden).GetValue(open), Button())(0).PerformClick()
            End If
        ElseIf onDialog IsNot Nothing Then
            ' A dialog that was not ready for it yet, or that it failed on, is tried again on the
            ' next tick.
            Try
                onDialog(open)
            Finally
                If open.Visible Then handled.Remove(open)
            End Try
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        clock.Dispose()
    End Sub
End Class

Friend Module Clicks
    Friend Const Hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ''' <summary>Clicks a control as the user does, through its events.</summary>
    Sub Click(ByVal target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    Sub DoubleClick(ByVal target As Control)
        Raise(target, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
    End Sub

    ''' <summary>Types a name into an open file dialog and presses its open button.</summary>
    Sub Pick(ByVal dialog As FileDialog, ByVal name As String)
        CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(dialog), ComboBox).Text = name
        CType(GetType(FileDialog).GetField("openSaveButton", Hidden).GetValue(dialog), Button).PerformClick()
    End Sub

    Private Sub Raise(ByVal target As Control, ByVal method As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(method, Hidden).Invoke(target, {args})
    End Sub
End Module
