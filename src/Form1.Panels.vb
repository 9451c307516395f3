Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Labels 101..107 load the entry named by the label's text from the SubF01 folder; the
    ''' Label2xxx..Label5xxx handlers below do the same for pages 2 to 5.
    ''' </summary>
    Private Sub Label101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label101.Click
        宛先読込(Label101.Text, 1)
    End Sub

    Private Sub Label102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label102.Click
        宛先読込(Label102.Text, 1)
    End Sub

    Private Sub Label103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label103.Click
        宛先読込(Label103.Text, 1)
    End Sub

    Private Sub Label104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label104.Click
        宛先読込(Label104.Text, 1)
    End Sub

    Private Sub Label105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label105.Click
        宛先読込(Label105.Text, 1)
    End Sub

    Private Sub Label106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label106.Click
        宛先読込(Label106.Text, 1)
    End Sub

    Private Sub Label107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label107.Click
        宛先読込(Label107.Text, 1)
    End Sub

    Private Sub Label2101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2101.Click
        Me.宛先読込(Label2101.Text, 2)
    End Sub

    Private Sub Label2102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2102.Click
        Me.宛先読込(Label2102.Text, 2)
    End Sub

    Private Sub Label2103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2103.Click
        Me.宛先読込(Label2103.Text, 2)
    End Sub

    Private Sub Label2104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2104.Click
        Me.宛先読込(Label2104.Text, 2)
    End Sub

    Private Sub Label2105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2105.Click
        Me.宛先読込(Label2105.Text, 2)
    End Sub

    Private Sub Label2106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2106.Click
        Me.宛先読込(Label2106.Text, 2)
    End Sub

    Private Sub Label2107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2107.Click
        Me.宛先読込(Label2107.Text, 2)
    End Sub

    Private Sub Label3101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3101.Click
        Me.宛先読込(Label3101.Text, 3)
    End Sub

    Private Sub Label3102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3102.Click
        Me.宛先読込(Label3102.Text, 3)
    End Sub

    Private Sub Label3103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3103.Click
        Me.宛先読込(Label3103.Text, 3)
    End Sub

    Private Sub Label3104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3104.Click
        Me.宛先読込(Label3104.Text, 3)
    End Sub

    Private Sub Label3105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3105.Click
        Me.宛先読込(Label3105.Text, 3)
    End Sub

    Private Sub Label3106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3106.Click
        Me.宛先読込(Label3106.Text, 3)
    End Sub

    Private Sub Label3107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3107.Click
        Me.宛先読込(Label3107.Text, 3)
    End Sub

    Private Sub Label4101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4101.Click
        Me.宛先読込(Label4101.Text, 4)
    End Sub

    Private Sub Label4102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4102.Click
        Me.宛先読込(Label4102.Text, 4)
    End Sub

    Private Sub Label4103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4103.Click
        Me.宛先読込(Label4103.Text, 4)
    End Sub

    Private Sub Label4104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4104.Click
        Me.宛先読込(Label4104.Text, 4)
    End Sub

    Private Sub Label4105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4105.Click
        Me.宛先読込(Label4105.Text, 4)
    End Sub

    Private Sub Label4106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4106.Click
        Me.宛先読込(Label4106.Text, 4)
    End Sub

    Private Sub Label4107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4107.Click
        Me.宛先読込(Label4107.Text, 4)
    End Sub

    Private Sub Label5101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5101.Click
        Me.宛先読込(Label5101.Text, 5)
    End Sub

    Private Sub Label5102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5102.Click
        Me.宛先読込(Label5102.Text, 5)
    End Sub

    Private Sub Label5103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5103.Click
        Me.宛先読込(Label5103.Text, 5)
    End Sub

    Private Sub Label5104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5104.Click
        Me.宛先読込(Label5104.Text, 5)
    End Sub

    Private Sub Label5105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5105.Click
        Me.宛先読込(Label5105.Text, 5)
    End Sub

    Private Sub Label5106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5106.Click
        Me.宛先読込(Label5106.Text, 5)
    End Sub

    Private Sub Label5107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5107.Click
        Me.宛先読込(Label5107.Text, 5)
    End Sub

    ''' <summary>
    ''' Loads the entry folder MainF\SubF\latx into the edit boxes, where tbpg 1..5 picks
    ''' SubF01..SubF05.
    ''' </summary>
    Private Sub 宛先読込(ByVal latx As String, ByRef tbpg As Integer)
        Dim line As String
        Dim sr As System.IO.StreamReader
        Dim f_info As String
        Dim SubF As String = ""

        Select Case tbpg
            Case 1
                SubF = SubF01
            Case 2
                SubF = SubF02
            Case 3
                SubF = SubF03
            Case 4
                SubF = SubF04
            Case 5
                SubF = SubF05
        End Select

        ' When the category folder is missing nothing is loaded, and the panel and flags are left
        ' as they were.
        If System.IO.Directory.Exists(MainF & "\" & SubF) Then

            ' For latx = "A" in category "C" the file read is MainF\C\A\A_情報.txt.
            f_info = MainF & "\" & SubF & "\" & latx & "\" & latx & "_情報.txt"
            If System.IO.File.Exists(f_info) Then
                ' Encoding.Default matches the writer in 情報記録, so text saved there reads back the
                ' same here.
                sr = New System.IO.StreamReader(f_info, System.Text.Encoding.Default)

                line = sr.ReadLine
                ' The loop also stops at the first blank line, because VB treats "" as equal to
                ' vbNullString. Only the 備考 section below can carry blank lines, since it reads every
                ' line to the end of the file (the file's last line break is not part of the notes).
                Do Until line = vbNullString
                    ' Each key is followed by one separator character, so after a two-character
                    ' key the value starts at index 3: "名称:X" gives "X". A line whose key matches
                    ' no branch is skipped.
                    If line.Substring(0, 2) = "名称" Then
                        TextBox201.Text = line.Substring(3)
                    ElseIf line.Substring(0, 2) = "住所" Then
                        TextBox203.Text = line.Substring(3)
                    ElseIf line.Substring(0, 2) = "電話" Then
                        TextBox204.Text = line.Substring(3)
                    ElseIf line.Length >= 4 AndAlso line.Substring(0, 4) = "ファクス" Then
                        TextBox205.Text = line.Substring(5)
                    ElseIf line.Substring(0, 2) = "地図" Then
                        TextBox207.Text = line.Substring(3)

                    ElseIf line.Substring(0, 2) = "備考" Then
                        TextBox206.Text = line.Substring(3)
                        line = sr.ReadLine
                        Do Until line Is Nothing
                            ' Each further line is joined with vbCrLf, so notes saved as "a" CRLF
                            ' "b" come back as the same two lines.
                            TextBox206.Text = TextBox206.Text & vbCrLf & line
                            line = sr.ReadLine
                        Loop
                        Exit Do
                    End If
                    line = sr.ReadLine
                Loop
                sr.Close()
            Else
                ' With no info file the boxes get the entry name, the key words as placeholder
                ' text and a default map page.
                TextBox201.Text = latx
                TextBox203.Text = "住所"
                TextBox204.Text = "電話"
                TextBox205.Text = "ファクス"
                TextBox206.Text = "備考"
                TextBox207.Text = "http://maps.google.co.jp/maps?hl=ja&tab=wl"
            End If

            ' TextBox202 carries the category that リストビュー and 情報記録 use to rebuild the entry path.
            TextBox202.Text = SubF

            ' リストビュー builds its paths from TextBox202 and TextBox201, so it must run after both
            ' are set.
            Call リストビュー()
            DateTimePicker1.Value = System.IO.Directory.GetLastWriteTime(MainF & "\" & SubF & "\" & latx)

            Call vsb()
            ' Filling the boxes raised their TextChanged handlers and set ch. Clearing it before
            ' atesaki is shown keeps atesaki_VisibleChanged from offering to save data that was
            ' only loaded.
            ch = False
            Label2.Text = "書類の新規作成は下のボタンから選んでください。"
            atesaki.Visible = True
            ch = False
            ' txt201 keeps the name as loaded. 情報記録 compares it with TextBox201 to detect a
            ' rename, and puts it back when a new name is refused.
            txt201 = TextBox201.Text

        End If
    End Sub

    ''' <summary>
    ''' The edit boxes mark the loaded entry as changed. ch is read by the save prompts in
    ''' atesaki_VisibleChanged, Button202, Button203 and 書類表示. TextBox202 has no handler, so a
    ''' change to the category alone raises no prompt.
    ''' </summary>
    Private Sub TextBox201_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox201.TextChanged
        ch = True
    End Sub

    Private Sub TextBox203_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox203.TextChanged
        ch = True
    End Sub

    Private Sub TextBox204_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox204.TextChanged
        ch = True
    End Sub

    Private Sub TextBox205_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox205.TextChanged
        ch = True
    End Sub

    Private Sub TextBox206_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox206.TextChanged
        ch = True
    End Sub

    Private Sub TextBox207_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox207.TextChanged
        ch = True
    End Sub

    ''' <summary>
    ''' No = 1 saves the edit boxes (TextBox201..207). No = 2 saves the new-entry boxes
    ''' (TextBox0201..0207), with the category taken from ComboBox1. Any other value leaves the box
    ''' variables Nothing. Returns False when the name is refused because its folder exists.
    ''' </summary>
    Private Function 情報記録(ByVal No As Integer) As Boolean
        Dim wfstr As String
        Dim sw As System.IO.StreamWriter
        Dim nameBox, categoryBox, addressBox, phoneBox, faxBox, notesBox, mapBox As System.Windows.Forms.TextBox

        Select Case No
            Case 1
                nameBox = TextBox201
                categoryBox = TextBox202
                addressBox = TextBox203
                phoneBox = TextBox204
                faxBox = TextBox205
                notesBox = TextBox206
                mapBox = TextBox207
            Case 2
                nameBox = TextBox0201
                ' The category is copied into TextBox202 first, so the path code below works from
                ' TextBox202 in both modes.
                TextBox202.Text = ComboBox1.Text
                categoryBox = TextBox202
                addressBox = TextBox0203
                phoneBox = TextBox0204
                faxBox = TextBox0205
                notesBox = TextBox0206
                mapBox = TextBox0207
                ' Setting txt201 to the entered name keeps the rename branch from running for a
                ' new entry. It also makes the refusal path put back the same name.
                txt201 = TextBox0201.Text
        End Select

        ' wfstr is the folder the saved entry will occupy, such as MainF\C\B for category C and
        ' name B.
        wfstr = MainF & "\" & categoryBox.Text & "\" & nameBox.Text

        ' The existence check runs when the name differs from the loaded one, or for any new
        ' entry. An unchanged name in mode 1 goes straight to rewriting the file.
        If txt201 <> nameBox.Text Or No = 2 Then
            ' A folder that already uses the target name stops the save before anything is
            ' written. The panel for the mode is shown again with focus on the name box.
            If System.IO.Directory.Exists(wfstr) Then
                MessageBox.Show("同じ名称が存在します。別の名称を入力してください…", "お知らせ", MessageBoxButtons.OK)
                Call vsb()
                nameBox.Text = txt201
                If No = 1 Then
                    atesaki.Visible = True
                ElseIf No = 2 Then
                    shinki.Visible = True
                End If
                nameBox.Focus()
                Return False
            ElseIf No = 1 Then
                wfstr = MainF & "\" & categoryBox.Text & "\" & txt201
                My.Computer.FileSystem.RenameDirectory(wfstr, nameBox.Text)
                wfstr = MainF & "\" & categoryBox.Text & "\" & nameBox.Text
                If System.IO.File.Exists(wfstr & "\" & txt201 & "_情報.txt") Then
                    My.Computer.FileSystem.RenameFile(wfstr & "\" & txt201 & "_情報.txt", nameBox.Text & "_情報.txt")
                End If
            End If
        End If

        ' A new entry's folder is created here; for an existing entry this step does nothing.
        wfstr = MainF & "\" & categoryBox.Text & "\" & nameBox.Text
        If System.IO.Directory.Exists(wfstr) = False Then
            System.IO.Directory.CreateDirectory(wfstr)
        End If

        wfstr = MainF & "\" & categoryBox.Text & "\" & nameBox.Text & "\" & nameBox.Text & "_情報.txt"

        ' False overwrites the whole file, so each save replaces all six lines.
        sw = New System.IO.StreamWriter(wfstr, False, System.Text.Encoding.Default)

        ' The keys are written in the order 宛先読込 reads them, each followed by ":". 備考 goes last
        ' because the reader takes everything after it as notes, which lets notes span several
        ' lines.
        sw.WriteLine("名称:" & nameBox.Text)
        sw.WriteLine("住所:" & addressBox.Text)
        sw.WriteLine("電話:" & phoneBox.Text)
        sw.WriteLine("ファクス:" & faxBox.Text)
        sw.WriteLine("地図:" & mapBox.Text)
        sw.WriteLine("備考:" & notesBox.Text)
        sw.Close()

        wfstr = MainF & "\" & categoryBox.Text & "\" & nameBox.Text
        ' The 書類 and 写真 subfolders are made for each saved entry so that リストビュー finds them.
        If System.IO.Directory.Exists(wfstr & "\書類") = False Then
            System.IO.Directory.CreateDirectory(wfstr & "\書類")
        End If
        If System.IO.Directory.Exists(wfstr & "\写真") = False Then
            System.IO.Directory.CreateDirectory(wfstr & "\写真")
        End If
        ' The folder date is set from the picker, which 宛先読込 loaded from this folder's write time,
        ' once the files inside are written. The picker is then reset for the next entry.
        System.IO.Directory.SetLastWriteTime(wfstr, DateTimePicker1.Value)
        DateTimePicker1.Value = Now

        ' MainNo is set to 1 before the list rebuild, as settei_VisibleChanged also does before
        ' each of its calls.
        MainNo = 1

        ' Only the list whose category matches categoryBox is rebuilt. A category equal to none of
        ' SubF01..05 refreshes no list.
        Select Case categoryBox.Text
            Case SubF01
                顧客リスト(1, 0)
            Case SubF02
                顧客リスト(2, 0)
            Case SubF03
                顧客リスト(3, 0)
            Case SubF04
                顧客リスト(4, 0)
            Case SubF05
                顧客リスト(5, 0)
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Runs each time atesaki is shown or hidden. With unsaved edits it asks before saving through
    ''' 情報記録(1), and either answer clears ch so the question is not repeated.
    ''' </summary>
    Private Sub atesaki_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles atesaki.VisibleChanged
        If ch = True Then
            Select Case System.Windows.Forms.MessageBox.Show("情報の変更を記録します。よろしいですか？・・・", "お知らせ", System.Windows.Forms.MessageBoxButtons.YesNo)
                Case System.Windows.Forms.DialogResult.Yes
                    Call 情報記録(1)
                Case System.Windows.Forms.DialogResult.No
            End Select
            ch = False
        End If
        ch = False
        ' Hiding the panel resets the picker to the current time.
        If atesaki.Visible = False Then
            DateTimePicker1.Value = Now
        End If
    End Sub

    ''' <summary>
    ''' Fills ListView1 from the entry's 書類 folder and ListView2 from its 写真 folder, taking the path
    ''' from TextBox202 and TextBox201. Clear drops the columns as well as the items, so the columns
    ''' are added again on each call, and a missing folder leaves its list with no columns.
    ''' </summary>
    Private Sub リストビュー()
        Dim files As System.IO.FileInfo()
        Dim fi0 As System.IO.FileInfo
        Dim di As System.IO.DirectoryInfo()
        Dim dir0 As System.IO.DirectoryInfo
        Dim wfstr As String

        ListView1.Clear()
        ListView2.Clear()

        wfstr = MainF & "\" & TextBox202.Text & "\" & TextBox201.Text & "\書類"
        If System.IO.Directory.Exists(wfstr) Then
            ListView1.Columns.Add("ファイル名", 150)
            ListView1.Columns.Add("date", 152)
            ListView1.Columns.Add("更新日", 160)
            dir0 = New System.IO.DirectoryInfo(wfstr)
            files = dir0.GetFiles()
            di = dir0.GetDirectories()
            ' Subfolders are listed first, with "(フォルダ)" after their names, and then files. The
            ' second column of each row holds the write time converted to text.
            For Each dir0 In di
                Dim lvItem0 As New System.Windows.Forms.ListViewItem(dir0.Name & "(フォルダ)")
                lvItem0.SubItems.Add(dir0.LastWriteTime)
                ListView1.Items.Add(lvItem0)
            Next dir0
            For Each fi0 In files
                Dim lvItem As New System.Windows.Forms.ListViewItem(fi0.Name)
                lvItem.SubItems.Add(fi0.LastWriteTime)
                ListView1.Items.Add(lvItem)
            Next fi0
            ListView1.Sort()
        End If

        ' The same steps build the 写真 list in ListView2.
        wfstr = MainF & "\" & TextBox202.Text & "\" & TextBox201.Text & "\写真"
        If System.IO.Directory.Exists(wfstr) Then
            ListView2.Columns.Add("ファイル名", 150)
            ListView2.Columns.Add("date", 152)
            ListView2.Columns.Add("更新日", 160)
            dir0 = New System.IO.DirectoryInfo(wfstr)
            files = dir0.GetFiles()
            di = dir0.GetDirectories()
            For Each dir0 In di
                Dim lvItem0 As New System.Windows.Forms.ListViewItem(dir0.Name & "(フォルダ)")
                lvItem0.SubItems.Add(dir0.LastWriteTime)
                ListView2.Items.Add(lvItem0)
            Next dir0
            For Each fi0 In files
                Dim lvItem As New System.Windows.Forms.ListViewItem(fi0.Name)
                lvItem.SubItems.Add(fi0.LastWriteTime)
                ListView2.Items.Add(lvItem)
            Next fi0
            ListView2.Sort()
        End If
    End Sub

    ''' <summary>
    ''' Opens the entry's 書類 folder. An empty name is refused and the loaded name restored. Unsaved
    ''' edits must be saved first: answering No abandons the open.
    ''' </summary>
    Private Sub Button202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button202.Click
        Dim wfstr As String

        If TextBox201.Text = "" Then
            MessageBox.Show("任意の名称を入れてください・・・", "お知らせ", MessageBoxButtons.OK)
            TextBox201.Text = txt201
            TextBox201.Focus()
            Exit Sub
        End If
        If ch = True Then
            Select Case System.Windows.Forms.MessageBox.Show("情報の変更を記録します。よろしいですか？・・・", "お知らせ", System.Windows.Forms.MessageBoxButtons.YesNo)
                Case System.Windows.Forms.DialogResult.Yes
                    Call 情報記録(1)
                    ch = False
                Case System.Windows.Forms.DialogResult.No
                    Exit Sub
            End Select
        End If

        ' The folder is created when missing, before its path is handed to Process1.
        wfstr = MainF & "\" & TextBox202.Text & "\" & TextBox201.Text & "\書類"
        If System.IO.Directory.Exists(wfstr) = False Then
            System.IO.Directory.CreateDirectory(wfstr)
        End If

        Process1.StartInfo.FileName = wfstr
        Process1.Start()
    End Sub

    ''' <summary>
    ''' Same steps as Button202, for the 写真 folder.
    ''' </summary>
    Private Sub Button203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button203.Click
        Dim wfstr As String

        If TextBox201.Text = "" Then
            MessageBox.Show("任意の名称を入れてください・・・", "お知らせ", MessageBoxButtons.OK)
            TextBox201.Text = txt201
            TextBox201.Focus()
            Exit Sub
        End If
        If ch = True Then
            Select Case System.Windows.Forms.MessageBox.Show("情報の変更を記録します。よろしいですか？・・・", "お知らせ", System.Windows.Forms.MessageBoxButtons.YesNo)
                Case System.Windows.Forms.DialogResult.Yes
                    Call 情報記録(1)
                    ch = False
                Case System.Windows.Forms.DialogResult.No
                    Exit Sub
            End Select
        End If
        ch = False

        wfstr = MainF & "\" & TextBox202.Text & "\" & TextBox201.Text & "\写真"
        If System.IO.Directory.Exists(wfstr) = False Then
            System.IO.Directory.CreateDirectory(wfstr)
        End If

        Process1.StartInfo.FileName = wfstr
        Process1.Start()
    End Sub

    ''' <summary>
    ''' Copies the address to the clipboard, where True keeps it after the program exits, then
    ''' starts the map page in TextBox207. On Error Resume Next skips a failure of either step.
    ''' </summary>
    Private Sub Button201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button201.Click
        On Error Resume Next
        System.Windows.Forms.Clipboard.SetDataObject(TextBox203.Text, True)

        Process1.StartInfo.FileName = TextBox207.Text
        Process1.Start()
    End Sub

    ''' <summary>
    ''' Saves the new-entry panel. Clearing ch2 first means shinki_VisibleChanged, which also needs
    ''' ch2, offers no second save while ch is still set. Without edits the button does nothing.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ch2 = False
        If ch = True Then
            If TextBox0201.Text = "" Then
                MessageBox.Show("任意の名称を入れてください・・・", "お知らせ", MessageBoxButtons.OK)
                ' An empty name is replaced by the placeholder and focused instead of being saved.
                TextBox0201.Text = "顧客名称"
                TextBox0201.Focus()
                Exit Sub
            End If
            ' A refused name leaves the entry on screen to be corrected.
            If Not 情報記録(2) Then Exit Sub
            Call vsb()
            sentaku.Visible = True
            ch = False
        End If
    End Sub

    ''' <summary>
    ''' Shows where the new entry's folder will be made: "作成場所:" followed by MainF\C\B for category
    ''' C and name B.
    ''' </summary>
    Private Sub TextBox0201_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox0201.TextChanged
        TextBox1.Text = "作成場所:" & MainF & "\" & ComboBox1.Text & "\" & TextBox0201.Text
        ch = True
    End Sub

    ''' <summary>
    ''' The other new-entry boxes only mark the entry as changed.
    ''' </summary>
    Private Sub TextBox0203_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox0203.TextChanged
        ch = True
    End Sub

    Private Sub TextBox0204_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox0204.TextChanged
        ch = True
    End Sub

    Private Sub TextBox0205_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox0205.TextChanged
        ch = True
    End Sub

    Private Sub TextBox0206_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox0206.TextChanged
        ch = True
    End Sub

    Private Sub TextBox0207_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox0207.TextChanged
        ch = True
    End Sub

    ''' <summary>
    ''' Offers to save the new entry only when both ch and ch2 are set. ch2 is cleared only when the
    ''' prompt is shown, while ch is cleared on every call.
    ''' </summary>
    Private Sub shinki_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shinki.VisibleChanged
        If ch = True And ch2 = True Then
            ch2 = False
            Select Case System.Windows.Forms.MessageBox.Show("データを保存しますか？", "お知らせ", System.Windows.Forms.MessageBoxButtons.YesNo)
                Case System.Windows.Forms.DialogResult.Yes
                    Call 情報記録(2)
                Case System.Windows.Forms.DialogResult.No
            End Select
            ch = False
        End If
        ch = False
    End Sub


    ''' <summary>
    ''' When ch2 is set on a visibility change of settei, the settings are saved and read back, the
    ''' tabs are rebuilt with タブ設定, and all five lists are rebuilt in order, each after MainNo is
    ''' set to 1. Clearing ch2 first keeps a later visibility change from repeating this.
    ''' </summary>
    Private Sub settei_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settei.VisibleChanged
        If ch2 = True Then
            ch2 = False
            Call 設定記録()
            Call 設定読込()
            ch = False

            Call タブ設定()

            MainNo = 1
            顧客リスト(1, 0)
            MainNo = 1
            顧客リスト(2, 0)
            MainNo = 1
            顧客リスト(3, 0)
            MainNo = 1
            顧客リスト(4, 0)
            MainNo = 1
            顧客リスト(5, 0)
            ch = False
        End If
    End Sub

    ''' <summary>
    ''' Copies the template file Fname1 into the current entry's 書類 folder under a new name, starts
    ''' the copy through Process1 and refreshes the lists. The save prompt runs before Fname1 is
    ''' checked, so edits can be saved even when no template is set.
    ''' </summary>
    Private Sub 書類表示(ByVal Fname1 As String)
        Dim wfstr As String
        Dim i, ii As Integer

        If TextBox201.Text = "" Then
            MessageBox.Show("任意の名称を入れてください・・・", "お知らせ", MessageBoxButtons.OK)
            TextBox201.Text = txt201
            TextBox201.Focus()
            Exit Sub
        End If
        If ch = True Then
            Select Case System.Windows.Forms.MessageBox.Show("情報の変更を記録します。よろしいですか？・・・", "お知らせ", System.Windows.Forms.MessageBoxButtons.YesNo)
                Case System.Windows.Forms.DialogResult.Yes
                    Call 情報記録(1)
                    ch = False
                Case System.Windows.Forms.DialogResult.No
                    Exit Sub
            End Select
        End If

        ' An empty template path ends quietly, while a path to a missing file is reported.
        If Fname1 = "" Then
            Exit Sub
        End If

        If System.IO.File.Exists(Fname1) = False Then
            MessageBox.Show("指定されたファイルはありませんでした。設定しなおしてください。", "お知らせ", MessageBoxButtons.OK)
            Exit Sub
        End If
        ' ii is one past the last ".", and i is one past the last "\" or "/" (file dialogs give "/" under
        ' Mono). For "C:\t\a.b.xlsx" the extension is ".xlsx" and the base is "a.b". A "." only in a
        ' folder name, as in "C:\t.d\a", is no extension.
        ii = Fname1.LastIndexOf(".") + 1
        If ii <= Fname1.LastIndexOfAny({"\"c, "/"c}) + 1 Then
            MessageBox.Show("拡張子のないファイルなので開けませんでした。設定しなおしてください。", "お知らせ", MessageBoxButtons.OK)
            Exit Sub
        End If

        Dim ext As String = Fname1.Substring(ii - 1)

        i = Fname1.LastIndexOfAny({"\"c, "/"c}) + 1

        ' With "C:\t\a.b.xlsx", ii = 9 and i = 5, so ext is Substring(8) = ".xlsx" and the base is
        ' the 3 characters from index 5, "a.b". A file named only ".x" passes the check and gives
        ' an empty base.
        wfstr = Fname1.Substring(i, ii - i - 1)

        ' The copy is named base_name_timestamp plus the extension, where the name comes from
        ' TextBox201 and the timestamp has 14 digits in yyyyMMddHHmmss form. a.b.xlsx for name N
        ' becomes a.b_N_, then the digits, then .xlsx.
        wfstr = MainF & "\" & TextBox202.Text & "\" & TextBox201.Text & "\書類\" & wfstr & "_" & TextBox201.Text & "_" & DateTime.Now.ToString("yyyyMMddHHmmss") & ext

        ' The 書類 folder is created if missing so the copy has somewhere to go.
        If System.IO.Directory.Exists(MainF & "\" & TextBox202.Text & "\" & TextBox201.Text & "\書類") = False Then
            System.IO.Directory.CreateDirectory(MainF & "\" & TextBox202.Text & "\" & TextBox201.Text & "\書類")
        End If

        ' Two copies made within the same second get the same name. File.Copy does not overwrite,
        ' so the error is skipped and the existing copy is opened. A copy that failed otherwise is
        ' reported.
        On Error Resume Next
        System.IO.File.Copy(Fname1, wfstr)
        If System.IO.File.Exists(wfstr) = False Then
            MessageBox.Show("書類を作成できませんでした。", "お知らせ", MessageBoxButtons.OK)
            Exit Sub
        End If

        ' The copy is the file opened, not the template itself.
        Process1.StartInfo.FileName = wfstr
        Process1.Start()

        リストビュー()
    End Sub

    ''' <summary>
    ''' New-entry counterpart of Button201: it copies TextBox0203 to the clipboard and starts the
    ''' map site held in TextBox3124.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        On Error Resume Next
        System.Windows.Forms.Clipboard.SetDataObject(TextBox0203.Text, True)

        Process1.StartInfo.FileName = TextBox3124.Text
        Process1.Start()
    End Sub

    ''' <summary>
    ''' Starts a fixed web page; On Error Resume Next skips a failure.
    ''' </summary>
    Private Sub Button116c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116c.Click
        On Error Resume Next
        Process1.StartInfo.FileName = "http://www.yahoo.co.jp"
        Process1.Start()
    End Sub

    ''' <summary>
    ''' Button116a and Button116b put a map site address into TextBox3124 for Button10 to open.
    ''' </summary>
    Private Sub Button116a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116a.Click
        TextBox3124.Text = "http://maps.google.co.jp/maps?hl=ja&tab=wl"
    End Sub

    Private Sub Button116b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button116b.Click
        TextBox3124.Text = "http://www.mapfan.com/"
    End Sub

    ''' <summary>
    ''' Button101 chooses the main folder and Button110 the その他 folder.
    ''' </summary>
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click, Button110.Click
        ' The sender picks the box: Button101 fills TextBox3101, and Button110 fills TextBox3118,
        ' which shorui8 uses as its start folder. Cancelling leaves the box unchanged.
        Dim box As System.Windows.Forms.TextBox = If(sender Is Button101, TextBox3101, TextBox3118)
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            box.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Button103..Button109 choose the template file of 書類1..書類7.
    ''' </summary>
    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click, Button104.Click, Button105.Click, Button106.Click, Button107.Click, Button108.Click, Button109.Click
        ' The sender's position among Button103..Button109 indexes the box list, which holds every
        ' other TextBox from 3104 to 3116. Button105 is at index 2, so TextBox3108 gets its file.
        ' These are the paths shorui1..shorui7 pass to 書類表示.
        Dim boxes() As System.Windows.Forms.TextBox = {TextBox3104, TextBox3106, TextBox3108, TextBox3110, TextBox3112, TextBox3114, TextBox3116}
        Dim box = boxes(Array.IndexOf({Button103, Button104, Button105, Button106, Button107, Button108, Button109}, sender))
        ' FileName is cleared so the dialog does not open with the previous choice.
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            box.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Each shorui button copies its template through 書類表示.
    ''' </summary>
    Private Sub shorui1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui1.Click
        書類表示(TextBox3104.Text)
    End Sub

    Private Sub shorui2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui2.Click
        書類表示(TextBox3106.Text)
    End Sub

    Private Sub shorui3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui3.Click
        書類表示(TextBox3108.Text)
    End Sub

    Private Sub shorui4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui4.Click
        書類表示(TextBox3110.Text)
    End Sub

    Private Sub shorui5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui5.Click
        書類表示(TextBox3112.Text)
    End Sub

    Private Sub shorui6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui6.Click
        書類表示(TextBox3114.Text)
    End Sub

    Private Sub shorui7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui7.Click
        書類表示(TextBox3116.Text)
    End Sub

    ''' <summary>
    ''' Lets the user pick any file under the その他 folder in TextBox3118 and copy it like a template.
    ''' When that folder does not exist the click does nothing.
    ''' </summary>
    Private Sub shorui8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shorui8.Click
        On Error Resume Next
        If System.IO.Directory.Exists(TextBox3118.Text) = False Then
            Exit Sub
        End If
        OpenFileDialog1.InitialDirectory = TextBox3118.Text
        OpenFileDialog1.FileName = ""
        If (OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            書類表示(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Opens ComboBox2 over TextBox3119 to pick a category folder. No3 stays 0 while the list is
    ''' filled and the text is set, so ComboBox2_TextChanged, raised by those steps, writes into no
    ''' box. The text is set before Visible = True because that handler hides the combo. No3 = 1
    ''' then sends the user's choice to TextBox3119.
    ''' </summary>
    Private Sub TextBox3119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3119.Click
        No3 = 0
        Call 分類リスト()
        ComboBox2.Location = New Point(122, 253)
        ComboBox2.Text = TextBox3119.Text
        ComboBox2.Visible = True
        No3 = 1
    End Sub

    ''' <summary>
    ''' TextBox3120..TextBox3123 repeat these steps with No3 = 2..5, each at its own combo position.
    ''' </summary>
    Private Sub TextBox3120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3120.Click
        No3 = 0
        Call 分類リスト()
        ComboBox2.Location = New Point(264, 253)
        ComboBox2.Text = TextBox3120.Text
        ComboBox2.Visible = True
        No3 = 2
    End Sub

    Private Sub TextBox3121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3121.Click
        No3 = 0
        Call 分類リスト()
        ComboBox2.Location = New Point(400, 253)
        ComboBox2.Text = TextBox3121.Text
        ComboBox2.Visible = True
        No3 = 3
    End Sub

    Private Sub TextBox3122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3122.Click
        No3 = 0
        Call 分類リスト()
        ComboBox2.Location = New Point(122, 280)
        ComboBox2.Text = TextBox3122.Text
        ComboBox2.Visible = True
        No3 = 4
    End Sub

    Private Sub TextBox3123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3123.Click
        No3 = 0
        Call 分類リスト()
        ComboBox2.Location = New Point(264, 280)
        ComboBox2.Text = TextBox3123.Text
        ComboBox2.Visible = True
        No3 = 5
    End Sub

    ''' <summary>
    ''' Fills ComboBox2 with the names of MainF's immediate subfolders, the category folders.
    ''' Clearing first keeps repeated clicks from adding duplicates.
    ''' </summary>
    Private Sub 分類リスト()
        Dim dir0 As System.IO.DirectoryInfo
        Dim di As System.IO.DirectoryInfo()

        ComboBox2.Items.Clear()

        Dim di0 As New System.IO.DirectoryInfo(MainF)
        di = di0.GetDirectories()
        For Each dir0 In di
            ComboBox2.Items.Add(dir0.Name)
        Next dir0

    End Sub

    ''' <summary>
    ''' Writes the chosen text into the box picked by No3 (1..5 for TextBox3119..TextBox3123), then
    ''' resets No3 and hides the combo, so only one change is taken per opening. With No3 = 0, only
    ''' the hide happens.
    ''' </summary>
    Private Sub ComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.TextChanged
        Select Case No3
            Case 1
                TextBox3119.Text = ComboBox2.Text
            Case 2
                TextBox3120.Text = ComboBox2.Text
            Case 3
                TextBox3121.Text = ComboBox2.Text
            Case 4
                TextBox3122.Text = ComboBox2.Text
            Case 5
                TextBox3123.Text = ComboBox2.Text
        End Select
        No3 = 0
        ComboBox2.Visible = False
    End Sub
End Class
