Imports System.IO
Imports System.Reflection
Imports taskcalSample

Public Class HolidayTests

    ''' <summary>
    ''' Runs GetYearHolyDays for the year, then reads entries 0 to YearHolyDaysCount - 1. Each
    ''' becomes "M/d name", with " *" when Furikae is set, so tests can match one string per day. A
    ''' count of 0 yields an empty list, because the loop runs 0 To -1.
    ''' </summary>
    Private Shared Function YearHolidays(f As Form1, year As Short) As List(Of String)
        f.AxTaskCal1.GetYearHolyDays(year)
        Dim days As New List(Of String)
        For i As Short = 0 To f.AxTaskCal1.YearHolyDaysCount - 1S
            Dim holiday = f.AxTaskCal1.get_YearHolyDays(i)
            days.Add(holiday.HolyDay.ToString("M/d") & " " & CStr(holiday.HolyDayTag) & If(holiday.Furikae, " *", ""))
        Next
        Return days
    End Function

    <Fact>
    Public Sub CurHolyDaysListTheHolidaysOfTheMonthOnShow()
        Using f As New Form1()
            ' Restricting the pages to one month pins the shown month to May 2026, whatever the
            ' date of the run.
            f.AxTaskCal1.RestrictPage(2026, 5, 2026, 5)
            Click(f.Button23)
            ' In May 2026, 5/3 falls on a Sunday and 5/4 and 5/5 are holidays already, so the four
            ' holidays are 5/3, 5/4, 5/5 and the substitute 5/6.
            Assert.Equal("現在表示されている年月の祝祭日は ( 4 ) 日あります", LastResult(f))
            Click(f.Button24)
            ' The list holds six lines, and the last is the substitute holiday with its flag
            ' reported as True.
            Assert.Equal(6, f.lstResult.Items.Count)
            Assert.Equal(CStr(#5/6/2026#) & " ( 振替休日 ) True", LastResult(f))
            ' Holidays are expected in the Sunday colour: the substitute 5/6 shows lime and the
            ' plain Thursday 5/7 does not.
            f.AxTaskCal1.FColorSunday = Color.Lime
            f.AxTaskCal1.CalFont = New Font("DejaVu Sans", 14, FontStyle.Bold)
            Assert.True(CellShows(f, #5/6/2026#, Color.Lime))
            Assert.False(CellShows(f, #5/7/2026#, Color.Lime))
        End Using
    End Sub

    <Fact>
    Public Sub GetYearHolyDaysComputesTheYearsHolidays()
        Using f As New Form1()
            ClickAnswering(f.Button25, "2026")
            Click(f.Button26)
            ' Button25 computes the year from the answer 2026, and Button26 reports the count of
            ' 18.
            Assert.Equal("直前のGetYearHolyDaysﾒｿｯﾄﾞで計算された年の祝祭日は ( 18 ) 日あります", LastResult(f))
            Click(f.Button27)
            ' The dates are parsed from each line up to " ( ", after the two leading lines. 9/22
            ' is the weekday between Respect for the Aged Day on 9/21 and the equinox on 9/23.
            Assert.Equal(
                {#1/1/2026#, #1/12/2026#, #2/11/2026#, #2/23/2026#, #3/20/2026#, #4/29/2026#, #5/3/2026#, #5/4/2026#, #5/5/2026#,
                 #5/6/2026#, #7/20/2026#, #8/11/2026#, #9/21/2026#, #9/22/2026#, #9/23/2026#, #10/12/2026#, #11/3/2026#, #11/23/2026#},
                f.lstResult.Items.Cast(Of String).Skip(2).Select(Function(line) CDate(line.Substring(0, line.IndexOf(" ( ")))))
            ' The year 1900 is refused with error 11, and the earlier 2026 result stays, so the
            ' count is still 18.
            ClickAnswering(f.Button25, "1900")
            Assert.Equal(11S, f.AxTaskCal1.CalError.Num)
            Assert.Equal(18S, f.AxTaskCal1.YearHolyDaysCount)
        End Using
    End Sub

    <Fact>
    Public Sub SubstituteHolidaysFollowTheSundayHoliday()
        Using f As New Form1()
            ' In 2006, 1/1 is a Sunday, so 1/2 is a substitute holiday. In 1973, Sunday 4/29 gives
            ' 4/30, but Sunday 2/11 gives no 2/12, so the rule takes effect between those two
            ' dates.
            Assert.Contains("5/6 振替休日 *", YearHolidays(f, 2026))
            Assert.Contains("1/2 振替休日 *", YearHolidays(f, 2006))
            Dim y1973 = YearHolidays(f, 1973)
            Assert.Contains("4/30 振替休日 *", y1973)
            Assert.DoesNotContain("2/12 振替休日 *", y1973)
            ' In 2003 and 2008, 5/3 is a Saturday and 5/4 a Sunday. 2003 lists no substitute on
            ' 5/4, while 2008 carries one past the holiday 5/5 to 5/6.
            Assert.DoesNotContain("5/4 振替休日 *", YearHolidays(f, 2003))
            Assert.Contains("5/6 振替休日 *", YearHolidays(f, 2008))
        End Using
    End Sub

    <Fact>
    Public Sub CitizensHolidaysFallBetweenTwoHolidays()
        Using f As New Form1()
            ' A citizens' holiday is a day squeezed between two holidays. In 2026 and 2009, 9/22
            ' lies between 9/21 and the equinox 9/23.
            Assert.Contains("9/22 国民の休日", YearHolidays(f, 2026))
            Assert.Contains("9/22 国民の休日", YearHolidays(f, 2009))
            Assert.Contains("5/4 国民の休日", YearHolidays(f, 1988))
            ' In 1986, 5/4 is a Sunday and gets no citizens' holiday; in 1988, 5/4 is a Wednesday
            ' and gets one.
            Assert.DoesNotContain("5/4 国民の休日", YearHolidays(f, 1986))
            ' In 2019, 4/30 and 5/2 sit between the holidays 4/29, 5/1 and 5/3, which brings the
            ' year to 22 entries.
            Dim y2019 = YearHolidays(f, 2019)
            Assert.Contains("4/30 国民の休日", y2019)
            Assert.Contains("5/2 国民の休日", y2019)
            Assert.Equal(22, y2019.Count)
        End Using
    End Sub

    <Fact>
    Public Sub MovedHolidaysOfTheGamesYears()
        Using f As New Form1()
            Dim y2020 = YearHolidays(f, 2020)
            ' The filter also takes October, so the expected list shows that Sports Day was moved
            ' out of October in 2020.
            Assert.Equal({"7/23 海の日", "7/24 スポーツの日", "8/10 山の日"}, y2020.Where(Function(d) d.StartsWith("7/") OrElse d.StartsWith("8/") OrElse d.StartsWith("10/")))
            Assert.Equal(18, y2020.Count)
            Dim y2021 = YearHolidays(f, 2021)
            ' In 2021, Mountain Day moved to 8/8, a Sunday, so 8/9 follows as a substitute
            ' holiday.
            Assert.Equal({"7/22 海の日", "7/23 スポーツの日", "8/8 山の日", "8/9 振替休日 *"}, y2021.Where(Function(d) d.StartsWith("7/") OrElse d.StartsWith("8/") OrElse d.StartsWith("10/")))
            ' From 2021, the Emperor's Birthday is 2/23 and 12/23 is no longer listed.
            Assert.Contains("2/23 天皇誕生日", y2021)
            Assert.DoesNotContain("12/23 天皇誕生日", y2021)
            Assert.Contains("10/22 即位礼正殿の儀", YearHolidays(f, 2019))
        End Using
    End Sub

    <Fact>
    Public Sub EquinoxHolidaysFollowTheSun()
        Using f As New Form1()
            ' equinoxes keeps the two names ending in 分の日 and joins them. The expected days move
            ' with the year, e.g. 3/21 and 9/24 in 1979 against 9/22 in 2012.
            Dim equinoxes = Function(year As Short) String.Join(" ", YearHolidays(f, year).Where(Function(d) d.EndsWith("分の日")))
            Assert.Equal("3/20 春分の日 9/23 秋分の日", equinoxes(2026))
            Assert.Equal("3/20 春分の日 9/22 秋分の日", equinoxes(2012))
            Assert.Equal("3/21 春分の日 9/24 秋分の日", equinoxes(1979))
            Assert.Equal("3/20 春分の日 9/23 秋分の日", equinoxes(1960))
        End Using
    End Sub

    <Fact>
    Public Sub RokuyouCountsALeapMonthAsTheMonthItRepeats()
        Using f As New Form1()
            Assert.Equal("先勝", f.AxTaskCal1.get_DateInfo(#3/21/2023#).RokuyouName)
            ' 3/22/2023 opens a leap second month. Counted as month 2, day 1, it gives (2 + 1) mod
            ' 6 = 3, which is 友引, the same as an ordinary 2/1.
            Assert.Equal("友引", f.AxTaskCal1.get_DateInfo(#3/22/2023#).RokuyouName)
            Assert.Equal("先負", f.AxTaskCal1.get_DateInfo(#4/20/2023#).RokuyouName)
            Assert.Equal("赤口", f.AxTaskCal1.get_DateInfo(#1/1/2024#).RokuyouName)
            ' The index beside the name shows the numbering: 赤口 is 1.
            Assert.Equal(1S, f.AxTaskCal1.get_DateInfo(#1/1/2024#).intRokuyou)
        End Using
    End Sub

    <Fact>
    Public Sub UserDateButtonsWorkOnTheDesignTimeUserDates()
        Using f As New Form1()
            Click(f.Button28)
            ' No user date falls in the month on show, so the list that follows holds only two
            ' lines.
            Assert.Equal("現在表示されている年月のﾕｰｻﾞｰ日付は ( 0 ) 日あります", LastResult(f))
            Click(f.Button29)
            Assert.Equal(2, f.lstResult.Items.Count)
            ClickAnswering(f.Button30, "2026")
            Click(f.Button31)
            Assert.Equal("直前のGetYearUserDaysﾒｿｯﾄﾞで計算された年のﾕｰｻﾞｰ日付は ( 0 ) 日あります", LastResult(f))
            Click(f.Button32)
            Assert.Equal(2, f.lstResult.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DateInfoReportsTheDatesState()
        Using f As New Form1()
            ' The tag, on-date and disable-date are all set on a substitute holiday, so every flag
            ' in the report has a non-default value.
            f.AxTaskCal1.RegDateTag(#5/6/2026#, "memo")
            f.AxTaskCal1.AddOnDate(#5/6/2026#)
            f.AxTaskCal1.AddDisableDate(#5/6/2026#)
            f.txtDate.Text = "2026/5/6"
            Click(f.Button63)
            Dim rokuyou = f.AxTaskCal1.get_DateInfo(#5/6/2026#)
            ' The rokuyou values are read back from get_DateInfo rather than written out, so only
            ' the report's order and format are under test.
            Assert.Equal({"InfoDateDate ：" & CStr(#5/6/2026#), "Tag ：memo", "blnOnDate ：True", "BlnHolyDay ：True", "TagHolyDay ：振替休日",
                          "BlnFurikae ：True", "BlnUserDate ：False", "TagUserDate ：", "blnDisableDate ：True",
                          "IntRokuyou ：" & rokuyou.intRokuyou, "RokuyouName ：" & rokuyou.RokuyouName},
                         f.lstResult.Items.Cast(Of String).Skip(2))
        End Using
    End Sub

    <Fact>
    Public Sub CalExportWritesRowsOrColumnsAndOverwritesOnlyWhenAsked()
        ' A fresh GUID in the name keeps runs apart, and the Finally block deletes the file even
        ' when an assertion fails.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "taskcal-export-" & Guid.NewGuid().ToString("N") & ".csv")
        Try
            Using f As New Form1()
                ' The tag holds a double quote, so the export is expected to double it inside the
                ' quoted field, as me""mo.
                f.AxTaskCal1.RegDateTag(#5/6/2026#, "me""mo")
                Dim rokuyou = f.AxTaskCal1.get_DateInfo(#5/6/2026#).RokuyouName
                f.txtStartDate.Text = "2026/5/5" : f.txtEndDate.Text = "2026/5/6" : f.txtFilePath.Text = path
                ' The layout V writes a header row and then one row per date: three lines for two
                ' dates.
                f.txtOverWrite.Text = "False" : f.txtHV.Text = "V"
                ClickAnswering(f.Button65)
                Assert.Equal({"""日付"",""曜日"",""六曜の名称"",""祝祭日の名称"",""ﾕｰｻﾞｰ日付の名称"",""日付Tag値""",
                              """2026/05/05"",""火"",""" & f.AxTaskCal1.get_DateInfo(#5/5/2026#).RokuyouName & """,""こどもの日"","""",""""",
                              """2026/05/06"",""水"",""" & rokuyou & """,""振替休日"","""",""me""""mo"""}, File.ReadAllLines(path))
                f.txtHV.Text = "H"
                ClickAnswering(f.Button65)
                ' An export onto the existing file with overwrite False fails with error 12 and
                ' leaves the earlier three lines in place.
                Assert.Equal(12S, f.AxTaskCal1.CalError.Num)
                Assert.Equal(3, File.ReadAllLines(path).Length)
                ' The answer "-1" is VB's numeric True. With it, the layout H replaces the file
                ' with six lines, one per field, each being the field name followed by the two
                ' dates.
                f.txtOverWrite.Text = "-1"
                ClickAnswering(f.Button65)
                Assert.Equal(0S, f.AxTaskCal1.CalError.Num)
                Dim lines = File.ReadAllLines(path)
                Assert.Equal(6, lines.Length)
                Assert.Equal("""日付"",""2026/05/05"",""2026/05/06""", lines(0))
                Assert.Equal("""祝祭日の名称"",""こどもの日"",""振替休日""", lines(3))
            End Using
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub ToolTipsShowWhatTheTipPropertiesAskFor()
        Using f As New Form1()
            f.AxTaskCal1.RestrictPage(2026, 5, 2026, 5)
            f.AxTaskCal1.RegDateTag(#5/6/2026#, "memo")
            ' The ToolTip is read by reflection from the hosted control's non-public instance
            ' field named toolTip.
            Dim tip = CType(Hosted(f).GetType().GetField("toolTip", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Hosted(f)), ToolTip)
            PointAtDate(f, #5/6/2026#)
            ' With the tip settings at their starting values, pointing at the date shows no tip.
            Assert.Equal("", tip.GetToolTip(Hosted(f)))
            ClickAnswering(f.Button7, "1")
            PointAtDate(f, #5/6/2026#)
            Assert.Equal("振替休日", tip.GetToolTip(Hosted(f)))
            ClickAnswering(f.Button9, "1")
            ClickAnswering(f.Button10, "1")
            PointAtDate(f, #5/6/2026#)
            ' After Button9 and Button10 are answered with 1, the tip lists the holiday name, the
            ' rokuyou and the tag, joined by line feeds in that order.
            Assert.Equal("振替休日" & vbLf & f.AxTaskCal1.get_DateInfo(#5/6/2026#).RokuyouName & vbLf & "memo", tip.GetToolTip(Hosted(f)))
        End Using
    End Sub

End Class
