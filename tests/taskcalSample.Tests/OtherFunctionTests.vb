Imports taskcalSample

Public Class OtherFunctionTests

    <Fact>
    Public Sub UruDoshiFollowsTheGregorianRule()
        Using f As New Form1()
            ' 2024 divides by 4 and 2000 by 400, so both are leap years. 1900 divides by 100 but
            ' not by 400, and 2026 not by 4, so neither is.
            For Each yearText In {"2024", "2000", "1900", "2026"}
                ClickAnswering(f.Button73, yearText)
                Assert.Equal(yearText & If(yearText = "2024" OrElse yearText = "2000", " 年は閏年です", " 年は閏年ではありません"), LastResult(f))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MLastDateGivesTheMonthsLastDayAndFailsForNoMonth()
        Using f As New Form1()
            ' The answers are the year and then the month. February 2024 ends on the 29th, and
            ' month 13 is refused with error 13.
            ClickAnswering(f.Button74, "2024", "2")
            Assert.Equal("2024/2 の月末日は '" & #2/29/2024# & "' です", LastResult(f))
            ClickAnswering(f.Button74, "2024", "13")
            Assert.Equal(13S, f.AxTaskCal1.CalError.Num)
        End Using
    End Sub

    <Fact>
    Public Sub WhNumWdayFindsTheNthWeekdayAndFailsWhenThereIsNone()
        Using f As New Form1()
            ' txtWeek 2 stands for Monday and 3 for Tuesday. December 2026 starts on a Tuesday, so
            ' its Mondays are 7, 14, 21 and 28, and the third is the 21st.
            f.txtYear.Text = "2026" : f.txtMonth.Text = "12" : f.txtNumber.Text = "3" : f.txtWeek.Text = "2"
            Click(f.Button75)
            Assert.Equal("2026/12の第3週目の月曜日は" & #12/21/2026# & "です", LastResult(f))
            ' There is no fifth Monday, so error 10 follows. The Tuesdays are 1, 8, 15, 22 and 29,
            ' so the fifth Tuesday is the 29th.
            f.txtNumber.Text = "5"
            ClickAnswering(f.Button75)
            Assert.Equal(10S, f.AxTaskCal1.CalError.Num)
            f.txtNumber.Text = "5" : f.txtWeek.Text = "3"
            Click(f.Button75)
            Assert.Equal("2026/12の第5週目の火曜日は" & #12/29/2026# & "です", LastResult(f))
        End Using
    End Sub

End Class
