' Browses customer folders and keeps this form's settings. On load it stops if another copy of the
' program is already running. It then reads key:value lines from 設定.txt into shared fields and
' settings text boxes, opening Form2 when the file or the main folder is missing. It names five
' tabs after five subfolders and fills each tab's label grid with one page of folder names and
' last-write times. Each tab's previous/next labels read the current page from the "n/m" page
' label, step MainNo by one and redraw that tab. On close it can record changes, then writes the
' settings boxes back to 設定.txt in the same key order.
Imports System.IO
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Linq
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    '*******初期値
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' 名称確認 must pass before vsb() runs and a panel is shown; on an empty name box the handler
        ' returns and no panel changes.
        If Not 名称確認() Then Return
        vsb()
        Label2.Text = "書類の宛先を選んでください。ない場合は新規登録してください。"
        sentaku.Visible = True
    End Sub

    ''' <summary>
    ''' Checks TextBox201 first and then TextBox0201. At the first empty box it shows a message,
    ''' puts back a default (txt201, or the placeholder 顧客名称) and focuses that box. Only one box is
    ''' reported per failure, and True comes back only when both are non-empty.
    ''' </summary>
    Private Function 名称確認() As Boolean
        If TextBox201.Text = "" Then
            MessageBox.Show("任意の名称を入れてください・・・", "お知らせ", MessageBoxButtons.OK)
            TextBox201.Text = txt201
            TextBox201.Focus()
            Return False
        End If
        If TextBox0201.Text = "" Then
            MessageBox.Show("任意の名称を入れてください・・・", "お知らせ", MessageBoxButtons.OK)
            TextBox0201.Text = "顧客名称"
            TextBox0201.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Prepares the new-customer panel. ComboBox1 gets all five subfolder names, including any that
    ''' 設定読込 blanked because the folder was missing, and starts on the first one.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not 名称確認() Then Return
        vsb()


        ComboBox1.Items.Clear()
        ComboBox1.Items.Add(SubF01)
        ComboBox1.Items.Add(SubF02)
        ComboBox1.Items.Add(SubF03)
        ComboBox1.Items.Add(SubF04)
        ComboBox1.Items.Add(SubF05)
        ComboBox1.Text = SubF01

        ' The entry boxes are reset to placeholder words, so a new record never starts from the
        ' previously shown customer.
        TextBox0201.Text = "顧客名称"
        TextBox0203.Text = "住所"
        TextBox0204.Text = "電話"
        TextBox0205.Text = "ファクス"
        TextBox0206.Text = "備考"
        ' TextBox0207 starts from the map-site value held in the settings box TextBox3124.
        TextBox0207.Text = TextBox3124.Text
        ch = False
        Label2.Text = "顧客情報を入力し「登録する」ボタンを押してください。"
        shinki.Visible = True
        ch2 = True

    End Sub

    ''' <summary>
    ''' Handles both Button3 and Button204, so either one opens the settings panel after the same
    ''' name check.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button204.Click
        If Not 名称確認() Then Return
        vsb()
        Label2.Text = "各種設定をしてください。"
        ToolTip1.SetToolTip(PictureBox1, "当ソフトはサンプル工房が全権留保しています。")
        ToolTip1.IsBalloon = True
        ' Application.ProductVersion is the version of the running program, shown on the settings
        ' panel.
        Label40.Text = Application.ProductVersion
        settei.Visible = True
        ch2 = True

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The save prompt appears only when ch is True and the atesaki panel is visible. Yes calls
        ' 情報記録(1) and No records nothing. On every path 設定記録 still runs afterwards, so settings
        ' are written on each close.
        If ch = True And atesaki.Visible = True Then

            Select Case MessageBox.Show("情報の変更を記録します。" & "よろしいですか？・・・", _
                        "お知らせ", MessageBoxButtons.YesNo)

                Case DialogResult.Yes
                    情報記録(1)
                Case DialogResult.No

            End Select
            ch = False
        End If
        ch = False
        設定記録()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' GetProcessesByName also returns this process, so an upper bound above 0 means at least
        ' two copies are running. End then stops the program before any settings are read.
        Dim myProc As Process = Process.GetCurrentProcess()
        Dim pName As String = myProc.ProcessName
        '同じ名前のプロセスのリストを取得する
        Dim ps As Process() = Process.GetProcessesByName(pName)
        '同じ名前のプロセスが２つ以上起動されているか調べる
        If ps.GetUpperBound(0) > 0 Then
            MessageBox.Show("同じアプリがすでに起動しています")
            End
        End If
        ch = False
        ' The relative name resolves against the current directory, which is also where 設定読込
        ' looks, so both checks refer to the same file.
        If File.Exists("設定.txt") = False Then
            初期設定()
        End If

        設定読込()
        ' If the main folder named in the settings does not exist, Form2 is shown once more and
        ' the settings are read again. If the folder is still missing, loading goes on, and each
        ' tab is skipped by 顧客リスト because its subfolder name was blanked.
        If Directory.Exists(MainF) = False Then
            初期設定()
            設定読込()
        End If
        ' タブ設定 must run after 設定読込, because the tab titles come from the SubF fields that 設定読込
        ' fills or blanks.
        ch = False
        タブ設定()



        ' MainNo is shared by all tabs, and 顧客リスト leaves it at the page it drew, so it is reset to
        ' 1 before each tab to start every list on its first page.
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
        MainNo = 1

        ch = False
        ToolTip1.IsBalloon = True
    End Sub


    Private Sub 初期設定()
        ' ShowDialog blocks until Form2 closes, so the callers read the settings only after Form2
        ' is finished.
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Redraws tab No (1 to 5) with the page MainNo of that tab's subfolders. The So argument is
    ''' replaced by the radio buttons whenever either one is checked, and every caller here passes
    ''' 0.
    ''' </summary>
    Private Sub 顧客リスト(ByVal No As Integer, ByVal So As Integer)
        Dim PathArr(0 To 7) As String
        Dim cnt As Integer = 0
        Dim cntMAX As Integer = 0
        Dim strSubF As String
        Dim dis As DirectoryInfo
        Dim fis As IO.DirectoryInfo()
        Dim scomp As String
        Dim lp(22) As System.Windows.Forms.Label


        If RadioButton1.Checked = True Then
            So = 0
        ElseIf RadioButton2.Checked = True Then
            So = 1
        End If

        ' A No outside 1 to 5 leaves strSubF Nothing. Visual Basic's = treats Nothing as equal to
        ' "", so the check below exits in that case too.
        Select Case No
            Case 1
                strSubF = SubF01
            Case 2
                strSubF = SubF02
            Case 3
                strSubF = SubF03
            Case 4
                strSubF = SubF04
            Case 5
                strSubF = SubF05
            Case Else

        End Select

        If strSubF = "" Then
            Exit Sub
        End If

        ' A missing subfolder leaves the tab's labels as they were.
        If Directory.Exists(MainF & "\" & strSubF) = False Then
            Exit Sub
        End If

        '指定されたディレクトリ配下にある子ディレクトリの取得
        dis = New IO.DirectoryInfo(MainF & "\" & strSubF) '指定されたディレクトリ内のフォルダ情報
        fis = dis.GetDirectories()
        ' Count() on the array is its length, the number of customer folders.
        cnt = fis.Count()


        ' (cnt + 6) \ 7 is the page count rounded up; for example, 15 folders give 21 \ 7 = 3
        ' pages. With more than 5 pages, a page past the end wraps by subtracting the page count,
        ' so for 40 folders (6 pages) page 7 becomes 1, and a page below 1 wraps by adding it, so
        ' 0 becomes 6.
        If (cnt + 6) \ 7 > 5 Then
            If (cnt + 6) \ 7 < MainNo Then
                MainNo = MainNo - (cnt + 6) \ 7
            ElseIf MainNo < 1 Then

                MainNo = (cnt + 6) \ 7 + MainNo
            End If
        Else
            ' With 5 pages or fewer, one past the last page goes to 1, 0 goes to the last page, a
            ' negative page goes to 1, and anything further past the end goes to the last page.
            ' With no folders the page count is 0, so MainNo 1 equals 0 + 1 and is reset to 1.
            If MainNo = (cnt + 6) \ 7 + 1 Then
                MainNo = 1
            ElseIf MainNo = 0 Then
                MainNo = (cnt + 6) \ 7
            ElseIf MainNo < 0 Then
                MainNo = 1
            ElseIf MainNo > (cnt + 6) \ 7 + 1 Then
                MainNo = (cnt + 6) \ 7
            End If
        End If

        '動的配列の作成
        ReDim PathArr(0 To cnt - 1)

        ' Builds one text per folder that joins its last-write time and its name. The date goes
        ' first for So 0 and last for So 1, so sorting the whole text sorts by that part first.
        Select Case So
            Case 0
                cnt = 0
                For Each dis In fis
                    PathArr(cnt) = dis.LastWriteTime.ToString("yyyy/MM/dd HH:mm:ss")
                    ' The date text has a two-digit hour, so its text order is its time order. A
                    ' 19-character date text gets one space and any other length gets two. The date
                    ' part then fills exactly 20 characters, and the Substring(20) and Length - 20
                    ' calls below depend on that width.
                    If PathArr(cnt).Length = 19 Then
                        PathArr(cnt) = PathArr(cnt) & " " & dis.Name
                    Else
                        PathArr(cnt) = PathArr(cnt) & "  " & dis.Name
                    End If

                    cnt = cnt + 1
                Next
            Case 1
                cnt = 0
                For Each dis In fis
                    PathArr(cnt) = dis.LastWriteTime.ToString("yyyy/MM/dd HH:mm:ss")
                    If PathArr(cnt).Length = 19 Then
                        ' For So 1 the name comes first and the date fills the last 19 characters,
                        ' so the split below counts its offsets from the end.
                        PathArr(cnt) = dis.Name & " " & PathArr(cnt)
                    Else
                        PathArr(cnt) = dis.Name & "  " & PathArr(cnt)
                    End If

                    cnt = cnt + 1
                Next
        End Select

        ' For So 0, sorting and then reversing the date-first texts lists the newest folders
        ' first. For So 1 the name-first texts sort by name in ascending order.
        If So = 0 Then
            Array.Sort(PathArr)
            Array.Reverse(PathArr)
        Else
            Array.Sort(PathArr)
        End If
        ' Points lp at this tab's label grid: slots 0 to 6 show the names of the seven rows, 7 to
        ' 13 show their dates, and 21 is the page label. Blanking every grid label first keeps a
        ' short last page from showing rows left over from the page drawn before it.
        Select Case No
            Case 1
                lp(0) = Label101
                lp(1) = Label102
                lp(2) = Label103
                lp(3) = Label104
                lp(4) = Label105
                lp(5) = Label106
                lp(6) = Label107
                lp(7) = Label201
                lp(8) = Label202
                lp(9) = Label203
                lp(10) = Label204
                lp(11) = Label205
                lp(12) = Label206
                lp(13) = Label207
                lp(14) = Label301
                lp(15) = Label302
                lp(16) = Label303
                lp(17) = Label304
                lp(18) = Label305
                lp(19) = Label306
                lp(20) = Label307
                lp(21) = lp01
                Label101.Text = ""
                Label102.Text = ""
                Label103.Text = ""
                Label104.Text = ""
                Label105.Text = ""
                Label106.Text = ""
                Label107.Text = ""
                Label201.Text = ""
                Label202.Text = ""
                Label203.Text = ""
                Label204.Text = ""
                Label205.Text = ""
                Label206.Text = ""
                Label207.Text = ""
                Label301.Text = ""
                Label302.Text = ""
                Label303.Text = ""
                Label304.Text = ""
                Label305.Text = ""
                Label306.Text = ""
                Label307.Text = ""
            Case 2
                lp(0) = Label2101
                lp(1) = Label2102
                lp(2) = Label2103
                lp(3) = Label2104
                lp(4) = Label2105
                lp(5) = Label2106
                lp(6) = Label2107
                lp(7) = Label2201
                lp(8) = Label2202
                lp(9) = Label2203
                lp(10) = Label2204
                lp(11) = Label2205
                lp(12) = Label2206
                lp(13) = Label2207
                lp(14) = Label2301
                lp(15) = Label2302
                lp(16) = Label2303
                lp(17) = Label2304
                lp(18) = Label2305
                lp(19) = Label2306
                lp(20) = Label2307
                lp(21) = lp02
                Label2101.Text = ""
                Label2102.Text = ""
                Label2103.Text = ""
                Label2104.Text = ""
                Label2105.Text = ""
                Label2106.Text = ""
                Label2107.Text = ""
                Label2201.Text = ""
                Label2202.Text = ""
                Label2203.Text = ""
                Label2204.Text = ""
                Label2205.Text = ""
                Label2206.Text = ""
                Label2207.Text = ""
                Label2301.Text = ""
                Label2302.Text = ""
                Label2303.Text = ""
                Label2304.Text = ""
                Label2305.Text = ""
                Label2306.Text = ""
                Label2307.Text = ""
            Case 3
                lp(0) = Label3101
                lp(1) = Label3102
                lp(2) = Label3103
                lp(3) = Label3104
                lp(4) = Label3105
                lp(5) = Label3106
                lp(6) = Label3107
                lp(7) = Label3201
                lp(8) = Label3202
                lp(9) = Label3203
                lp(10) = Label3204
                lp(11) = Label3205
                lp(12) = Label3206
                lp(13) = Label3207
                lp(14) = Label3301
                lp(15) = Label3302
                lp(16) = Label3303
                lp(17) = Label3304
                lp(18) = Label3305
                lp(19) = Label3306
                lp(20) = Label3307
                lp(21) = lp03
                Label3101.Text = ""
                Label3102.Text = ""
                Label3103.Text = ""
                Label3104.Text = ""
                Label3105.Text = ""
                Label3106.Text = ""
                Label3107.Text = ""
                Label3201.Text = ""
                Label3202.Text = ""
                Label3203.Text = ""
                Label3204.Text = ""
                Label3205.Text = ""
                Label3206.Text = ""
                Label3207.Text = ""
                Label3301.Text = ""
                Label3302.Text = ""
                Label3303.Text = ""
                Label3304.Text = ""
                Label3305.Text = ""
                Label3306.Text = ""
                Label3307.Text = ""
            Case 4
                lp(0) = Label4101
                lp(1) = Label4102
                lp(2) = Label4103
                lp(3) = Label4104
                lp(4) = Label4105
                lp(5) = Label4106
                lp(6) = Label4107
                lp(7) = Label4201
                lp(8) = Label4202
                lp(9) = Label4203
                lp(10) = Label4204
                lp(11) = Label4205
                lp(12) = Label4206
                lp(13) = Label4207
                lp(14) = Label4301
                lp(15) = Label4302
                lp(16) = Label4303
                lp(17) = Label4304
                lp(18) = Label4305
                lp(19) = Label4306
                lp(20) = Label4307
                lp(21) = lp04
                Label4101.Text = ""
                Label4102.Text = ""
                Label4103.Text = ""
                Label4104.Text = ""
                Label4105.Text = ""
                Label4106.Text = ""
                Label4107.Text = ""
                Label4201.Text = ""
                Label4202.Text = ""
                Label4203.Text = ""
                Label4204.Text = ""
                Label4205.Text = ""
                Label4206.Text = ""
                Label4207.Text = ""
                Label4301.Text = ""
                Label4302.Text = ""
                Label4303.Text = ""
                Label4304.Text = ""
                Label4305.Text = ""
                Label4306.Text = ""
                Label4307.Text = ""
            Case 5
                lp(0) = Label5101
                lp(1) = Label5102
                lp(2) = Label5103
                lp(3) = Label5104
                lp(4) = Label5105
                lp(5) = Label5106
                lp(6) = Label5107
                lp(7) = Label5201
                lp(8) = Label5202
                lp(9) = Label5203
                lp(10) = Label5204
                lp(11) = Label5205
                lp(12) = Label5206
                lp(13) = Label5207
                lp(14) = Label5301
                lp(15) = Label5302
                lp(16) = Label5303
                lp(17) = Label5304
                lp(18) = Label5305
                lp(19) = Label5306
                lp(20) = Label5307
                lp(21) = lp05
                Label5101.Text = ""
                Label5102.Text = ""
                Label5103.Text = ""
                Label5104.Text = ""
                Label5105.Text = ""
                Label5106.Text = ""
                Label5107.Text = ""
                Label5201.Text = ""
                Label5202.Text = ""
                Label5203.Text = ""
                Label5204.Text = ""
                Label5205.Text = ""
                Label5206.Text = ""
                Label5207.Text = ""
                Label5301.Text = ""
                Label5302.Text = ""
                Label5303.Text = ""
                Label5304.Text = ""
                Label5305.Text = ""
                Label5306.Text = ""
                Label5307.Text = ""
        End Select

        ' cntMAX is the number of entries on earlier pages; for MainNo 3 it is 14, so entries 15
        ' to 21 fill rows 1 to 7.
        cnt = 0
        cntMAX = MainNo * 7 - 7
        For Each scomp In PathArr
            cnt = cnt + 1
            If cnt > cntMAX Then
                ' Row k of the page is entry cntMAX + k. A blank entry ends the filling early.
                If scomp = "" Then Exit For
                Select Case cnt - cntMAX
                    Case 1
                        If So = 0 Then
                            ' A date-first entry is the date, its separator, then the name.
                            ' Substring(20) is therefore the name, and the first 19 characters,
                            ' trimmed, are the date.
                            lp(0).Text = scomp.Substring(20)
                            lp(7).Text = scomp.Substring(0, 19).Trim
                        Else
                            ' A name-first entry mirrors that layout: everything except the last
                            ' 20 characters is the name, and the last 19 are the date.
                            lp(0).Text = scomp.Substring(0, scomp.Length - 20)
                            lp(7).Text = scomp.Substring(scomp.Length - 19).Trim
                        End If
                    Case 2
                        If So = 0 Then
                            lp(1).Text = scomp.Substring(20)
                            lp(8).Text = scomp.Substring(0, 19).Trim
                        Else
                            lp(1).Text = scomp.Substring(0, scomp.Length - 20)
                            lp(8).Text = scomp.Substring(scomp.Length - 19).Trim
                        End If
                    Case 3
                        If So = 0 Then
                            lp(2).Text = scomp.Substring(20)
                            lp(9).Text = scomp.Substring(0, 19).Trim
                        Else
                            lp(2).Text = scomp.Substring(0, scomp.Length - 20)
                            lp(9).Text = scomp.Substring(scomp.Length - 19).Trim
                        End If
                    Case 4
                        If So = 0 Then
                            lp(3).Text = scomp.Substring(20)
                            lp(10).Text = scomp.Substring(0, 19).Trim
                        Else
                            lp(3).Text = scomp.Substring(0, scomp.Length - 20)
                            lp(10).Text = scomp.Substring(scomp.Length - 19).Trim
                        End If
                    Case 5
                        If So = 0 Then
                            lp(4).Text = scomp.Substring(20)
                            lp(11).Text = scomp.Substring(0, 19).Trim
                        Else
                            lp(4).Text = scomp.Substring(0, scomp.Length - 20)
                            lp(11).Text = scomp.Substring(scomp.Length - 19).Trim
                        End If
                    Case 6
                        If So = 0 Then
                            lp(5).Text = scomp.Substring(20)
                            lp(12).Text = scomp.Substring(0, 19).Trim
                        Else
                            lp(5).Text = scomp.Substring(0, scomp.Length - 20)
                            lp(12).Text = scomp.Substring(scomp.Length - 19).Trim
                        End If
                    Case 7
                        If So = 0 Then
                            lp(6).Text = scomp.Substring(20)
                            lp(13).Text = scomp.Substring(0, 19).Trim
                        Else
                            lp(6).Text = scomp.Substring(0, scomp.Length - 20)
                            lp(13).Text = scomp.Substring(scomp.Length - 19).Trim
                        End If
                        ' After the seventh row the loop stops, with cnt equal to cntMAX + 7.
                        Exit For
                End Select
            End If
        Next
        ' MainNo is worked out again from how far the loop got. A full page leaves cnt = MainNo *
        ' 7, which gives the same page. A short last page leaves cnt at the total, so 15 entries
        ' shown on page 3 give 15 \ 7 + 1 = 3. With no entries, cnt is 0 and MainNo becomes 0.
        If cnt Mod 7 = 0 Then
            MainNo = cnt \ 7
        Else
            MainNo = cnt \ 7 + 1
        End If
        ' The page label reads "current/total" with the same rounded-up page count, for example
        ' 3/3ページ. The previous/next handlers read the number in front of "/" from this label.
        lp(21).Text = MainNo & "/" & (PathArr.Count + 6) \ 7 & "ページ"

    End Sub

    ''' <summary>
    ''' Reads 設定.txt line by line. Each key is matched by a fixed-length prefix, and its value
    ''' starts one character after the key, which skips the colon that 設定記録 writes. Reading stops at
    ''' the end of the file or at the first empty line, because an empty string compares equal to
    ''' vbNullString in Visual Basic.
    ''' </summary>
    Private Sub 設定読込()
        Dim sr As System.IO.StreamReader
        Dim stra As String
        ' The file is found in the current directory at the time of the call, while 設定記録 first
        ' switches the current directory to Cltdir.
        Dim fileName As String = System.IO.Directory.GetCurrentDirectory() & "\設定.txt"
        'ファイルを開く
        On Error Resume Next
        ' With On Error Resume Next in effect, a statement that fails, such as opening a file that
        ' is not there, is skipped and execution goes on with the next one.
        sr = New System.IO.StreamReader(fileName, System.Text.Encoding.Default)
        Dim So As System.Int32

        stra = sr.ReadLine()
        While stra <> vbNullString
            ' Each key in this group is 7 characters long, so the value is Substring(8).
            If stra.Substring(0, 7) = "メインフォルダ" Then
                MainF = stra.Substring(8)
                TextBox3101.Text = MainF
            ElseIf stra.Substring(0, 7) = "サブフォルダ1" Then
                SubF01 = stra.Substring(8)
            ElseIf stra.Substring(0, 7) = "サブフォルダ2" Then
                SubF02 = stra.Substring(8)
            ElseIf stra.Substring(0, 7) = "サブフォルダ3" Then
                SubF03 = stra.Substring(8)
            ElseIf stra.Substring(0, 7) = "サブフォルダ4" Then
                SubF04 = stra.Substring(8)
            ElseIf stra.Substring(0, 7) = "サブフォルダ5" Then
                SubF05 = stra.Substring(8)
            ElseIf stra.Substring(0, 7) = "バックアップ先" Then
                TextBox3102.Text = stra.Substring(8)
            ElseIf stra.Substring(0, 6) = "書類ボタン1" Then        '書類のボタン
                TextBox3103.Text = stra.Substring(7)
            ElseIf stra.Substring(0, 8) = "書類1のファイル" Then  '書類のファイル
                TextBox3104.Text = stra.Substring(9)

            ElseIf stra.Substring(0, 6) = "書類ボタン2" Then        '書類のボタン
                TextBox3105.Text = stra.Substring(7)
            ElseIf stra.Substring(0, 8) = "書類2のファイル" Then  '書類のファイル
                TextBox3106.Text = stra.Substring(9)

            ElseIf stra.Substring(0, 6) = "書類ボタン3" Then        '書類のボタン
                TextBox3107.Text = stra.Substring(7)
            ElseIf stra.Substring(0, 8) = "書類3のファイル" Then  '書類のファイル
                TextBox3108.Text = stra.Substring(9)

            ElseIf stra.Substring(0, 6) = "書類ボタン4" Then        '書類のボタン
                TextBox3109.Text = stra.Substring(7)
            ElseIf stra.Substring(0, 8) = "書類4のファイル" Then  '書類のファイル
                TextBox3110.Text = stra.Substring(9)

            ElseIf stra.Substring(0, 6) = "書類ボタン5" Then        '書類のボタン
                TextBox3111.Text = stra.Substring(7)
            ElseIf stra.Substring(0, 8) = "書類5のファイル" Then  '書類のファイル
                TextBox3112.Text = stra.Substring(9)

            ElseIf stra.Substring(0, 6) = "書類ボタン6" Then        '書類のボタン
                TextBox3113.Text = stra.Substring(7)
            ElseIf stra.Substring(0, 8) = "書類6のファイル" Then  '書類のファイル
                TextBox3114.Text = stra.Substring(9)

            ElseIf stra.Substring(0, 6) = "書類ボタン7" Then        '書類のボタン
                TextBox3115.Text = stra.Substring(7)
            ElseIf stra.Substring(0, 8) = "書類7のファイル" Then  '書類のファイル
                TextBox3116.Text = stra.Substring(9)

            ElseIf stra.Substring(0, 8) = "書類8のフォルダ" Then
                TextBox3118.Text = stra.Substring(9)

            ElseIf stra.Substring(0, 5) = "地図サイト" Then  '地図サイト
                TextBox3124.Text = stra.Substring(6)
            ElseIf stra.Substring(0, 6) = "ソフト表示名" Then  'ツール
                TextBox3125.Text = stra.Substring(7)
                ' The display name becomes both the settings box text and the window title.
                Me.Text = stra.Substring(7)
            ElseIf stra.Substring(0, 9) = "顧客リストの並び順" Then  '並び順
                ' So is an Int32, so the text after the key is converted to a number when it is
                ' assigned.
                So = stra.Substring(10)
            End If
            stra = sr.ReadLine()
        End While
        sr.Close()
        ' If the order key is missing, So stays 0 and RadioButton1 is checked. 顧客リスト then sorts
        ' newest first.
        If So = 0 Then
            RadioButton1.Checked = True
        ElseIf So = 1 Then
            RadioButton2.Checked = True
        End If

        ' A subfolder that does not exist under MainF is blanked. The blank then shows in its
        ' settings box, becomes the tab title, makes 顧客リスト skip that tab and is written back on
        ' close.
        If Directory.Exists(MainF + "\" + SubF01) = False Then SubF01 = ""
        TextBox3119.Text = SubF01
        If Directory.Exists(MainF + "\" + SubF02) = False Then SubF02 = ""
        TextBox3120.Text = SubF02
        If Directory.Exists(MainF + "\" + SubF03) = False Then SubF03 = ""
        TextBox3121.Text = SubF03
        If Directory.Exists(MainF + "\" + SubF04) = False Then SubF04 = ""
        TextBox3122.Text = SubF04
        If Directory.Exists(MainF + "\" + SubF05) = False Then SubF05 = ""
        TextBox3123.Text = SubF05
        ' The backup path is cleared if that folder does not exist.
        If Directory.Exists(TextBox3102.Text) = False Then
            TextBox3102.Text = ""
        End If

        ' Empty button captions fall back to 書類1 through 書類7, and the shorui buttons always take
        ' the caption from their settings box.
        If TextBox3103.Text = "" Then TextBox3103.Text = "書類1"
        shorui1.Text = TextBox3103.Text
        If TextBox3105.Text = "" Then TextBox3105.Text = "書類2"
        shorui2.Text = TextBox3105.Text
        If TextBox3107.Text = "" Then TextBox3107.Text = "書類3"
        shorui3.Text = TextBox3107.Text
        If TextBox3109.Text = "" Then TextBox3109.Text = "書類4"
        shorui4.Text = TextBox3109.Text
        If TextBox3111.Text = "" Then TextBox3111.Text = "書類5"
        shorui5.Text = TextBox3111.Text
        If TextBox3113.Text = "" Then TextBox3113.Text = "書類6"
        shorui6.Text = TextBox3113.Text
        If TextBox3115.Text = "" Then TextBox3115.Text = "書類7"
        shorui7.Text = TextBox3115.Text
        If Directory.Exists(TextBox3118.Text) = False Then
            TextBox3118.Text = ""
        End If

        ' An empty map-site setting is replaced by a built-in default address.
        If TextBox3124.Text = "" Then TextBox3124.Text = "http://maps.google.co.jp/maps?hl=ja&tab=wl"

        ' An empty display name gets a built-in default, and Label1 shows the final name.
        If TextBox3125.Text = "" Then TextBox3125.Text = "IXBEVIK"
        Label1.Text = TextBox3125.Text
    End Sub


    ''' <summary>
    ''' Writes the settings back with the same key spellings and order that 設定読込 matches by prefix.
    ''' The file is overwritten, not appended, and ends with an empty line, where reading stops.
    ''' Both methods use Encoding.Default, so the text must be read with the same code page it was
    ''' written in.
    ''' </summary>
    Private Sub 設定記録()
        Dim sw As System.IO.StreamWriter

        Dim So As System.Int32
        If RadioButton1.Checked = True Then
            So = 0
        ElseIf RadioButton2.Checked = True Then
            So = 1
        End If

        ' Setting the current directory to Cltdir makes the relative file name below point to that
        ' folder.
        System.IO.Directory.SetCurrentDirectory(Cltdir)
        sw = New System.IO.StreamWriter("設定.txt", False, System.Text.Encoding.Default)

        sw.WriteLine("メインフォルダ:" & TextBox3101.Text)
        sw.WriteLine("サブフォルダ1:" & TextBox3119.Text)
        sw.WriteLine("サブフォルダ2:" & TextBox3120.Text)
        sw.WriteLine("サブフォルダ3:" & TextBox3121.Text)
        sw.WriteLine("サブフォルダ4:" & TextBox3122.Text)
        sw.WriteLine("サブフォルダ5:" & TextBox3123.Text)
        sw.WriteLine("バックアップ先:" & TextBox3102.Text)
        sw.WriteLine("書類ボタン1:" & TextBox3103.Text)
        sw.WriteLine("書類1のファイル:" & TextBox3104.Text)
        sw.WriteLine("書類ボタン2:" & TextBox3105.Text)
        sw.WriteLine("書類2のファイル:" & TextBox3106.Text)
        sw.WriteLine("書類ボタン3:" & TextBox3107.Text)
        sw.WriteLine("書類3のファイル:" & TextBox3108.Text)
        sw.WriteLine("書類ボタン4:" & TextBox3109.Text)
        sw.WriteLine("書類4のファイル:" & TextBox3110.Text)
        sw.WriteLine("書類ボタン5:" & TextBox3111.Text)
        sw.WriteLine("書類5のファイル:" & TextBox3112.Text)
        sw.WriteLine("書類ボタン6:" & TextBox3113.Text)
        sw.WriteLine("書類6のファイル:" & TextBox3114.Text)
        sw.WriteLine("書類ボタン7:" & TextBox3115.Text)
        sw.WriteLine("書類7のファイル:" & TextBox3116.Text)
        sw.WriteLine("書類8のフォルダ:" & TextBox3118.Text)
        sw.WriteLine("地図サイト:" & TextBox3124.Text)
        sw.WriteLine("ソフト表示名:" & TextBox3125.Text)
        ' The list order is written as 0 or 1; if neither radio button is checked, So stays 0.
        sw.WriteLine("顧客リストの並び順:" & CStr(So))
        sw.WriteLine()


        sw.Close()
    End Sub

    ''' <summary>
    ''' Tab titles follow the SubF fields, so a tab whose subfolder was blanked gets an empty title.
    ''' </summary>
    Private Sub タブ設定()
        TabPage1.Text = SubF01
        TabPage2.Text = SubF02
        TabPage3.Text = SubF03
        TabPage4.Text = SubF04
        TabPage5.Text = SubF05

    End Sub

    Private Sub Labeltugi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labeltugi.Click

        ' The text before "/" in the page label is the current page. It is converted to a number
        ' for the + 1, and 顧客リスト wraps or clamps a page past the end.
        MainNo = lp01.Text.Substring(0, lp01.Text.IndexOf("/")) + 1
        顧客リスト(1, 0)

    End Sub

    Private Sub Labelmae_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Labelmae.Click

        ' Previous page of tab 1. Page 0 or below is mapped back by 顧客リスト to the last page or to
        ' page 1, depending on how many pages there are.
        MainNo = lp01.Text.Substring(0, lp01.Text.IndexOf("/")) - 1
        顧客リスト(1, 0)

    End Sub

    Private Sub Label2401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2401.Click

        ' Tab 2's previous label, which works the same way as Labelmae but uses tab 2's page label
        ' lp02.
        MainNo = lp02.Text.Substring(0, lp02.Text.IndexOf("/")) - 1
        顧客リスト(2, 0)

    End Sub

    Private Sub Label2403_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2403.Click

        ' Tab 2's next label, which steps the number read from lp02 up by one.
        MainNo = lp02.Text.Substring(0, lp02.Text.IndexOf("/")) + 1
        顧客リスト(2, 0)

    End Sub

    Private Sub Label3401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3401.Click

        ' Tab 3's previous and next labels read lp03 in the same way.
        MainNo = lp03.Text.Substring(0, lp03.Text.IndexOf("/")) - 1
        顧客リスト(3, 0)

    End Sub

    Private Sub Label3403_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3403.Click

        MainNo = lp03.Text.Substring(0, lp03.Text.IndexOf("/")) + 1
        顧客リスト(3, 0)

    End Sub

    Private Sub Label4401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4401.Click

        ' Tab 4's previous and next labels read lp04 in the same way.
        MainNo = lp04.Text.Substring(0, lp04.Text.IndexOf("/")) - 1
        顧客リスト(4, 0)

    End Sub

    Private Sub Label4403_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4403.Click

        MainNo = lp04.Text.Substring(0, lp04.Text.IndexOf("/")) + 1
        顧客リスト(4, 0)

    End Sub

    Private Sub Label5401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5401.Click

        ' Tab 5's previous and next labels read lp05 in the same way.
        MainNo = lp05.Text.Substring(0, lp05.Text.IndexOf("/")) - 1
        顧客リスト(5, 0)

    End Sub

    Private Sub Label5403_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5403.Click

        MainNo = lp05.Text.Substring(0, lp05.Text.IndexOf("/")) + 1
        顧客リスト(5, 0)

    End Sub


End Class
