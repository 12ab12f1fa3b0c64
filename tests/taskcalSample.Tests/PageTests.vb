Imports taskcalSample

Public Class PageTests

    <Fact>
    Public Sub NewFormShowsThisMonthInTheMiddleOfItsPages()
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
            f.AxTaskCal1.MoveNextCal()
            Dim nextMonth = Today.AddMonths(1)
            Assert.Equal(CShort(nextMonth.Year), f.AxTaskCal1.CurPageInfo.Year)
            Assert.Equal(CShort(nextMonth.Month), f.AxTaskCal1.CurPageInfo.Month)
        End Using
    End Sub

End Class
