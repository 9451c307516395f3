''' <summary>
''' Checks the customer list on Form1: seven names a page, newest folder write time first, one-page
''' and five-page moves that wrap at either end, the switch to name order, and the way back from an
''' opened customer. Names reads the seven row labels of the first tab.
''' </summary>
Public Class ListTests
    ''' <summary>
    ''' Blank row labels are dropped, so a short last page yields only its filled rows.
    ''' </summary>
    Private Shared Function Names(ByVal form As telreria.Form1) As String()
        Return {form.Label101, form.Label102, form.Label103, form.Label104, form.Label105, form.Label106, form.Label107}.
            Select(Function(label) label.Text).Where(Function(text) text <> "").ToArray()
    End Function

    <Fact>
    Public Sub PagesGoForwardAndBackWithWrapAround()
        Using place As New Workplace()
            ' Nine customers one day apart fill 7 + 2 rows, hence two pages, with 顧客09 first.
            For i = 1 To 9
                place.Customer("一般顧客", "顧客0" & i, New DateTime(2026, 1, i, 10, 0, 0))
            Next
            Dim form = place.Open()
            Assert.Equal({"顧客09", "顧客08", "顧客07", "顧客06", "顧客05", "顧客04", "顧客03"}, Names(form))
            ' Label201 shows the first row's date as yyyy/MM/dd HH:mm:ss.
            Assert.Equal("2026/01/09 10:00:00", form.Label201.Text)
            Assert.Equal("1/2ページ", form.lp01.Text)
            Click(form.Labeltugi)
            Assert.Equal({"顧客02", "顧客01"}, Names(form))
            Assert.Equal("2/2ページ", form.lp01.Text)
            ' Next on the last page wraps to page 1, and previous on page 1 wraps to the last
            ' page.
            Click(form.Labeltugi)
            Assert.Equal("1/2ページ", form.lp01.Text)
            Click(form.Labelmae)
            Assert.Equal("2/2ページ", form.lp01.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FivePageJumpsWrapPastEitherEnd()
        Using place As New Workplace()
            ' 56 customers in 取引先, the second tab, give 56 / 7 = 8 pages, shown in lp02.
            For i = 1 To 56
                place.Customer("取引先", "取引" & i.ToString("00"), New DateTime(2026, 1, 1, 10, 0, 0).AddMinutes(i))
            Next
            Dim form = place.Open()
            Assert.Equal("1/8ページ", form.lp02.Text)
            ' Label47 jumps five pages forward and Label46 five back, both wrapping over 8: 1 goes
            ' to 6, 6 + 5 = 11 goes to 3, and 3 − 5 = −2 goes to 6.
            Click(form.Label47)
            Assert.Equal("6/8ページ", form.lp02.Text)
            Click(form.Label47)
            Assert.Equal("3/8ページ", form.lp02.Text)
            Click(form.Label46)
            Assert.Equal("6/8ページ", form.lp02.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NameOrderSortsByNameAndDateOrderPutsTheNewestFirst()
        Using place As New Workplace()
            place.Customer("一般顧客", "あ", New DateTime(2026, 1, 1, 10, 0, 0))
            place.Customer("一般顧客", "う", New DateTime(2026, 3, 1, 10, 0, 0))
            place.Customer("一般顧客", "い", New DateTime(2026, 2, 1, 10, 0, 0))
            ' え falls on the same day as あ but an hour earlier, so date order puts it last and its
            ' date shows in the fourth row's Label204.
            place.Customer("一般顧客", "え", New DateTime(2026, 1, 1, 9, 0, 0))
            Dim form = place.Open()
            Assert.Equal({"う", "い", "あ", "え"}, Names(form))
            Assert.Equal("2026/01/01 09:00:00", form.Label204.Text)
            ' Checking RadioButton2 re-sorts the list at once into kana order, with no other
            ' click.
            form.RadioButton2.Checked = True
            Assert.Equal({"あ", "い", "う", "え"}, Names(form))
        End Using
    End Sub

    <Fact>
    Public Sub AddressSelectionBringsTheListBack()
        Using place As New Workplace()
            place.Customer("一般顧客", "顧客01", Now)
            Dim form = place.Open()
            Click(form.Label101)
            Assert.True(form.atesaki.Visible)
            ' Button1 on an opened customer hides atesaki and brings back the list panel sentaku
            ' with its prompt in Label2.
            Click(form.Button1)
            Assert.False(form.atesaki.Visible)
            Assert.True(form.sentaku.Visible)
            Assert.Equal("書類の宛先を選んでください。ない場合は新規登録してください。", form.Label2.Text)
        End Using
    End Sub
End Class
