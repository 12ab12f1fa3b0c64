Imports taskcalSample

Public Class PageTests

    ''' <summary>
    ''' Gives the first day of the month offset months from today's month, so expectations move with
    ''' the run date. AddMonths carries across years: offset 1 in December gives January of the next
    ''' year.
    ''' </summary>
    Private Shared Function Month(offset As Integer) As Date
        Return New Date(Today.Year, Today.Month, 1).AddMonths(offset)
    End Function

    <Fact>
    Public Sub NewFormShowsThisMonthInTheMiddleOfItsPages()
        ' A new form has 25 pages, twelve months either side of today's. It shows page 13, which
        ' is neither first nor last.
        Using f As New Form1()
            Dim page = f.AxTaskCal1.CurPageInfo
            Assert.Equal(CShort(Today.Year), page.Year)
            Assert.Equal(CShort(Today.Month), page.Month)
            Assert.False(page.FirstPage)
            Assert.False(page.LastPage)
        End Using
    End Sub

    <Fact>
    Public Sub MoveNextCalShowsTheNextMonth()
        Using f As New Form1()
            Click(f.Button52)
            Assert.Equal(CShort(Month(1).Year), f.AxTaskCal1.CurPageInfo.Year)
            Assert.Equal(CShort(Month(1).Month), f.AxTaskCal1.CurPageInfo.Month)
        End Using
    End Sub

    <Fact>
    Public Sub CalPageCountCountsTwelveMonthsEitherSide()
        Using f As New Form1()
            Click(f.Button48)
            Assert.Equal("このカレンダーは ( 25 ) ﾍﾟｰｼﾞあります", LastResult(f))
        End Using
    End Sub

    <Fact>
    Public Sub CurPageInfoDescribesTheMonthOnShow()
        Using f As New Form1()
            ' The sixth argument picks the month to show: February 2024, a leap month, so 29 days
            ' and an MLastDate of 2/29.
            f.AxTaskCal1.RestrictPage(2024, 1, 2024, 12, 2024, 2)
            Click(f.Button49)
            Assert.Contains("閏年です", f.lstResult.Items.Cast(Of String))
            Assert.Contains("現在表示されている年月は ( 2024/2 ) です", f.lstResult.Items.Cast(Of String))
            Assert.Equal("現在表示されている年月の日数は ( 29 ) です", LastResult(f))
            Assert.Equal(#2/29/2024#, f.AxTaskCal1.CurPageInfo.MLastDate)
        End Using
    End Sub

    <Fact>
    Public Sub PageInfoDescribesAPageAndFailsForOneThatIsNotThere()
        Using f As New Form1()
            ' Page 25 is the last page, twelve months after today's month; asking for page 26
            ' gives error 2.
            ClickAnswering(f.Button50, "25")
            Assert.Contains("最終ﾍﾟｰｼﾞです", f.lstResult.Items.Cast(Of String))
            Assert.Contains("指定ﾍﾟｰｼﾞの年月は ( " & Month(12).Year & "/" & Month(12).Month & " ) です", f.lstResult.Items.Cast(Of String))
            ClickAnswering(f.Button50, "26")
            Assert.Equal(2S, f.AxTaskCal1.CalError.Num)
            Assert.NotEqual("", f.AxTaskCal1.CalError.Description)
        End Using
    End Sub

    <Fact>
    Public Sub YmPageFindsTheMonthsPageOrZero()
        Using f As New Form1()
            ' Page 1 holds the month twelve months before today, and 1990/1 is on no page.
            ClickAnswering(f.Button51, CStr(Month(-12).Year), CStr(Month(-12).Month))
            Assert.Equal(Month(-12).Year & "/" & Month(-12).Month & " は1 ﾍﾟｰｼﾞ にあります", LastResult(f))
            ClickAnswering(f.Button51, "1990", "1")
            Assert.Equal("1990/1 のﾍﾟｰｼﾞはありません", LastResult(f))
        End Using
    End Sub

    <Fact>
    Public Sub MoveMethodsGoToTheFirstPreviousAndLastPages()
        Using f As New Form1()
            Click(f.Button54)
            Assert.True(f.AxTaskCal1.CurPageInfo.FirstPage)
            ' Previous on page 1 stays on page 1, and later Next on page 25 stays on 25, so moves
            ' do not wrap around.
            Click(f.Button53)
            Assert.Equal(1S, f.AxTaskCal1.CurPageInfo.Page)
            Click(f.Button55)
            Assert.True(f.AxTaskCal1.CurPageInfo.LastPage)
            Click(f.Button52)
            Assert.Equal(25S, f.AxTaskCal1.CurPageInfo.Page)
            Click(f.Button53)
            Assert.Equal(24S, f.AxTaskCal1.CurPageInfo.Page)
        End Using
    End Sub

    <Fact>
    Public Sub MoveDirectCalGoesToTheMonthsPageAndFailsWithoutOne()
        Using f As New Form1()
            ' Page p holds the month p - 13 months from today's, so five months ahead is page 18.
            ' The failing move gives error 3 and leaves the page at 18.
            ClickAnswering(f.Button56, CStr(Month(5).Year), CStr(Month(5).Month))
            Assert.Equal(18S, f.AxTaskCal1.CurPageInfo.Page)
            ClickAnswering(f.Button56, "1990", "1")
            Assert.Equal(3S, f.AxTaskCal1.CalError.Num)
            Assert.Equal(18S, f.AxTaskCal1.CurPageInfo.Page)
        End Using
    End Sub

    <Fact>
    Public Sub MoveDirectPageGoesToThePageAndFailsWithoutOne()
        Using f As New Form1()
            ' Page 3 is ten months back, since 3 - 13 = -10. Page 0 gives error 2.
            ClickAnswering(f.Button57, "3")
            Assert.Equal(CShort(Month(-10).Month), f.AxTaskCal1.CurPageInfo.Month)
            ClickAnswering(f.Button57, "0")
            Assert.Equal(2S, f.AxTaskCal1.CalError.Num)
        End Using
    End Sub

    <Fact>
    Public Sub AddPageAppendsTheMonthAsTheLastPageOnce()
        Using f As New Form1()
            ' 1990/1 is appended as page 26 even though it is earlier than page 1; adding it again
            ' gives error 4 and leaves the count at 26.
            ClickAnswering(f.Button58, "1990", "1")
            Assert.Equal(26S, f.AxTaskCal1.CalPageCount)
            Assert.Equal(1990S, f.AxTaskCal1.get_PageInfo(26).Year)
            Assert.True(f.AxTaskCal1.get_PageInfo(26).LastPage)
            ClickAnswering(f.Button58, "1990", "1")
            Assert.Equal(4S, f.AxTaskCal1.CalError.Num)
            Assert.Equal(26S, f.AxTaskCal1.CalPageCount)
        End Using
    End Sub

    <Fact>
    Public Sub RestrictPageRebuildsThePagesAndClearsTheDates()
        Using f As New Form1()
            ' Today is made an on-date so the test can show that RestrictPage clears it. January
            ' to June 2026 makes six pages, and with no start month the first page is shown.
            f.AxTaskCal1.AddOnDate(Today)
            f.txtFromYear.Text = "2026" : f.txtFromMonth.Text = "1" : f.txtToYear.Text = "2026" : f.txtToMonth.Text = "6"
            ClickAnswering(f.Button59)
            Assert.Equal(6S, f.AxTaskCal1.CalPageCount)
            Assert.Equal(1S, f.AxTaskCal1.CurPageInfo.Month)
            Assert.Equal(0S, f.AxTaskCal1.OnDaysCount)
            f.txtInitYear.Text = "2026" : f.txtInitMonth.Text = "4"
            ClickAnswering(f.Button59)
            Assert.Equal(4S, f.AxTaskCal1.CurPageInfo.Month)
            ' July lies outside January to June, so error 3 follows and the page stays on April.
            f.txtInitMonth.Text = "7"
            ClickAnswering(f.Button59)
            Assert.Equal(3S, f.AxTaskCal1.CalError.Num)
            Assert.Equal(4S, f.AxTaskCal1.CurPageInfo.Month)
        End Using
    End Sub

    <Fact>
    Public Sub OddMonthSampleMakesSixPages()
        Using f As New Form1()
            ClickAnswering(f.Button60)
            Assert.Equal(6S, f.AxTaskCal1.CalPageCount)
            For page As Short = 1 To 6
                ' Button60 builds one page per odd month, so page p holds month 2p - 1: 1, 3, 5,
                ' 7, 9 and 11.
                Assert.Equal(CShort(page * 2 - 1), f.AxTaskCal1.get_PageInfo(page).Month)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MovesRaiseTheMoveEventsButRestrictPageDoesNot()
        Using f As New Form1()
            Dim seen As New List(Of String)
            ' The handlers record every argument so the two events can be compared whole. Moving
            ' from page 13 to 14 gives both events the same before and after values.
            AddHandler f.AxTaskCal1.BeforeCalMove, Sub(s, e) seen.Add(String.Join(",", "Before", e.bfPage, e.bfYear, e.bfMonth, e.afPage, e.afYear, e.afMonth))
            AddHandler f.AxTaskCal1.AfterCalMove, Sub(s, e) seen.Add(String.Join(",", "After", e.bfPage, e.bfYear, e.bfMonth, e.afPage, e.afYear, e.afMonth))
            f.AxTaskCal1.MoveDirectPage(14)
            Dim move = String.Join(",", 13, Month(0).Year, Month(0).Month, 14, Month(1).Year, Month(1).Month)
            Assert.Equal({"Before," & move, "After," & move}, seen)
            seen.Clear()
            ' RestrictPage changes the pages but raises neither move event.
            f.AxTaskCal1.RestrictPage(2026, 1, 2026, 3)
            Assert.Empty(seen)
        End Using
    End Sub

    <Fact>
    Public Sub CancelInBeforeCalMoveKeepsThePage()
        Using f As New Form1()
            Dim after = 0
            ' Setting cancel in BeforeCalMove stops the move, so the page stays on 13 and
            ' AfterCalMove never fires.
            AddHandler f.AxTaskCal1.BeforeCalMove, Sub(s, e) e.cancel = True
            AddHandler f.AxTaskCal1.AfterCalMove, Sub(s, e) after += 1
            f.AxTaskCal1.MoveFirstCal()
            Assert.Equal(13S, f.AxTaskCal1.CurPageInfo.Page)
            Assert.Equal(0, after)
        End Using
    End Sub

    <Fact>
    Public Sub MoveButtonsAndComboBoxMoveThePageAndRaiseTheEvents()
        Using f As New Form1()
            Dim pages As New List(Of Short)
            AddHandler f.AxTaskCal1.AfterCalMove, Sub(s, e) pages.Add(e.afPage)
            ' The buttons are ordered by Left. The resulting pages 14, 13 and 12 show that the
            ' second button moves forward and the leftmost moves back.
            Dim buttons = Hosted(f).Controls.OfType(Of Button)().OrderBy(Function(b) b.Left).ToList()
            Click(buttons(1))
            Click(buttons(0))
            Click(buttons(0))
            ' Choosing the combo box's first item jumps to page 1 and also raises AfterCalMove.
            Hosted(f).Controls.OfType(Of ComboBox)().Single().SelectedIndex = 0
            Assert.Equal(New Short() {14, 13, 12, 1}, pages)
            Assert.Equal(1S, f.AxTaskCal1.CurPageInfo.Page)
        End Using
    End Sub

End Class
