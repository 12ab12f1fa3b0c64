Imports taskcalSample

Public Class DisplayTests

    <Fact>
    Public Sub GeneralButtonsShowTheValueAndRedrawTheCalendar()
        Using f As New Form1()
            Dim control = Hosted(f)
            Dim combo = control.Controls.OfType(Of ComboBox)().Single()
            ' Button1 reports the value it held before the answer, so the message shows 1 while
            ' the answer 0 is what leaves the control with BorderStyle.None.
            Assert.Contains("現在の値は ( 1 )です", ClickAnswering(f.Button1, "0").Single())
            Assert.Equal(BorderStyle.None, CType(control, UserControl).BorderStyle)
            ClickAnswering(f.Button1, "1")
            ClickAnswering(f.Button2, "0")
            Assert.Equal(BorderStyle.FixedSingle, CType(control, UserControl).BorderStyle)
            ' Answering 1 to Button3 puts the month caption in era form. Its year is
            ' JapaneseCalendar.GetYear of today, so a run in May 2026 expects a caption ending
            ' "8年5月".
            Assert.Contains("現在の値は ( 0 )です", ClickAnswering(f.Button3, "1").Single())
            Dim japanese As New Globalization.JapaneseCalendar()
            Assert.EndsWith(japanese.GetYear(Today) & "年" & Today.Month & "月", CStr(combo.Text))
            Assert.StartsWith(If(Today.Year >= 2019, "令和", "平成"), CStr(combo.Text))
            ClickAnswering(f.Button3, "0")
            ' With Button3 back at 0, the caption is the plain Gregorian year and month, e.g.
            ' "2026年5月".
            Assert.Equal(Today.Year & "年" & Today.Month & "月", combo.Text)
            ' After Button5 is answered with 0, no child button of the hosted control is visible
            ' and the combo box sits at x = 0.
            ClickAnswering(f.Button5, "0")
            Assert.False(control.Controls.OfType(Of Button)().Any(Function(b) b.Visible))
            Assert.Equal(0, combo.Left)
        End Using
    End Sub

    <Fact>
    Public Sub YoubiSwitchesTheWeekdayHeadingToEnglish()
        Using f As New Form1()
            ' The weekday heading is painted rather than held in a child control, so the test
            ' compares pixel strings instead of text.
            Dim before = DrawnText(f)
            ClickAnswering(f.Button4, "1")
            Assert.NotEqual(before, DrawnText(f))
            ClickAnswering(f.Button4, "0")
            ' Setting Button4 back to 0 must reproduce exactly the same pixels, so the heading is
            ' expected to redraw the same way each time.
            Assert.Equal(before, DrawnText(f))
        End Using
    End Sub

    ''' <summary>The pixels of the weekday heading row, as one string.</summary>
    Private Shared Function DrawnText(f As Form1) As String
        ' Rows 25 to 40 across the full client width are taken as the heading band. Each pixel's
        ' ARGB integer is appended column by column, so any change of colour or glyph changes the
        ' string.
        Dim row As New Text.StringBuilder()
        ' Drawn hands back a disposable picture, so it is released through Using once the band is
        ' read.
        Using picture = Drawn(f)
            For x = 0 To Hosted(f).ClientSize.Width - 1
                For y = 25 To 40
                    row.Append(picture.GetPixel(x, y).ToArgb())
                Next
            Next
        End Using
        Return row.ToString()
    End Function

    <Fact>
    Public Sub PropertyButtonsKeepTheirValues()
        Using f As New Form1()
            For Each button In {f.Button6, f.Button7, f.Button8, f.Button9, f.Button10}
                ' Button6 starts at 1 and the others at 0. Each button is set to the other value
                ' and then back, and the second prompt's message proves the first answer was kept.
                Dim initial = If(button Is f.Button6, "1", "0")
                Dim other = If(button Is f.Button6, "0", "1")
                ClickAnswering(button, other)
                Assert.Contains("現在の値は ( " & other & " )です", ClickAnswering(button, initial).Single())
            Next
            ' Button11 asks twice: the first answer becomes DispTag and the second becomes
            ' DispTagLen.
            ClickAnswering(f.Button11, "1", "3")
            Assert.Equal(1S, f.AxTaskCal1.DispTag)
            Assert.Equal(3S, f.AxTaskCal1.DispTagLen)
            ' Text that is no number, in either prompt, leaves both values as they were.
            ClickAnswering(f.Button11, "abc")
            ClickAnswering(f.Button11, "1", "abc")
            Assert.Equal(1S, f.AxTaskCal1.DispTag)
            Assert.Equal(3S, f.AxTaskCal1.DispTagLen)
        End Using
    End Sub

    <Fact>
    Public Sub ColoursAreDrawnWhereTheirLabelsSay()
        Using f As New Form1()
            ' The four colours are all different, so each sampled pixel can be traced to exactly
            ' one property.
            f.AxTaskCal1.BColorCell = Color.Yellow
            f.AxTaskCal1.BColorYoubi = Color.Lime
            f.AxTaskCal1.BColorOnDate = Color.Blue
            f.AxTaskCal1.BColorControl = Color.Red
            ' Day 2 is made an on-date, so it is expected in BColorOnDate while day 1 keeps the
            ' cell colour.
            f.AxTaskCal1.AddOnDate(New Date(Today.Year, Today.Month, 2))
            Assert.Equal(Color.Yellow.ToArgb(), PixelAt(f, Inside(f, New Date(Today.Year, Today.Month, 1))))
            Assert.Equal(Color.Blue.ToArgb(), PixelAt(f, Inside(f, New Date(Today.Year, Today.Month, 2))))
            ' The point (3, 27) lies 3 pixels into the weekday row that starts at y = 24. This is
            ' inside the band that DrawnText reads.
            Assert.Equal(Color.Lime.ToArgb(), PixelAt(f, New Point(3, 24 + 3)))
            ' BColorControl is checked as the hosted control's BackColor rather than as a drawn
            ' pixel.
            Assert.Equal(Color.Red.ToArgb(), Hosted(f).BackColor.ToArgb())
            Assert.Equal(Color.Yellow.ToArgb(), f.AxTaskCal1.BColorCell.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub CalFontSetsTheCalendarsFont()
        Using f As New Form1()
            Dim combo = Hosted(f).Controls.OfType(Of ComboBox)().Single()
            Dim barFont = combo.Font
            ' ink counts the pixels in day 28's cell that differ from the cell background. Every
            ' month has a 28th, so the cell exists whatever today is.
            Dim ink = Function() CellPixelsWhere(f, New Date(Today.Year, Today.Month, 28), Function(argb) argb <> f.AxTaskCal1.BColorCell.ToArgb())
            Dim inkBefore = ink()
            f.AxTaskCal1.CalFont = New Font("DejaVu Sans", 12, FontStyle.Italic)
            ' Bold is set through its own property after the italic font; the assertions expect
            ' both styles to be kept together.
            f.AxTaskCal1.CalFontBold = True
            Assert.Equal("DejaVu Sans", f.AxTaskCal1.CalFont.Name)
            Assert.Equal(12S, f.AxTaskCal1.CalFontSize)
            Assert.True(f.AxTaskCal1.CalFont.Bold And f.AxTaskCal1.CalFont.Italic)
            ' The threshold is more than 1.5 times the earlier count of non-background pixels in
            ' the same cell.
            Assert.True(ink() > inkBefore * 1.5, "the dates are drawn in the larger bold font")
            Assert.Equal(barFont, combo.Font)
        End Using
    End Sub

    <Fact>
    Public Sub UseHolyDayIsOnAndCannotBeSetAtRunTime()
        Using f As New Form1()
            Assert.Equal(1S, f.AxTaskCal1.UseHolyDay)
            ' The attempt to change UseHolyDay at run time does not throw. Instead it leaves error
            ' 1 and a non-empty description in CalError, so the test reads CalError after the
            ' click.
            ClickAnswering(f.Button72)
            Assert.Equal(1S, f.AxTaskCal1.CalError.Num)
            Assert.NotEqual("", f.AxTaskCal1.CalError.Description)
            ' A later successful call resets CalError.Num to 0, so an error must be read before
            ' the next call on the control.
            f.AxTaskCal1.MoveNextCal()
            Assert.Equal(0S, f.AxTaskCal1.CalError.Num)
        End Using
    End Sub

End Class
