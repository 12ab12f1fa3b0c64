Imports taskcalSample

Public Class SelectionTests

    ''' <summary>A new Form1 showing May 2026 only, whose 6th is a substitute holiday.</summary>
    Private Shared Function MayForm() As Form1
        Dim f As New Form1()
        ' Limiting the control to May 2026 keeps every date these tests use on the page on show,
        ' which PressDate, Inside and the cell-pixel helpers need because they locate cells with
        ' CellBounds on the current page.
        f.AxTaskCal1.RestrictPage(2026, 5, 2026, 5)
        Return f
    End Function

    <Fact>
    Public Sub PressingADateTurnsItOnAndOffWithItsEvents()
        Using f = MayForm()
            Dim seen As New List(Of String)
            ' Each handler appends one comma-joined line, so the final assertion checks both the
            ' values each event carries and the order of the four events across the two presses.
            AddHandler f.AxTaskCal1.BeforeOnDate, Sub(s, e) seen.Add(String.Join(",", "BeforeOn", e.onDate.ToString("yyyy/MM/dd"), e.dateTag, e.blnUserDate, e.blnHolyDay, e.holyDayTag, e.blnFurikae, e.intRokuyou, e.rokuyouName))
            AddHandler f.AxTaskCal1.AfterOnDate, Sub(s, e) seen.Add(String.Join(",", "AfterOn", e.onDate.ToString("yyyy/MM/dd"), e.dateTag, e.blnHolyDay))
            AddHandler f.AxTaskCal1.BeforeOffDate, Sub(s, e) seen.Add(String.Join(",", "BeforeOff", e.offDate.ToString("yyyy/MM/dd"), e.dateTag, e.blnFurikae))
            AddHandler f.AxTaskCal1.AfterOffDate, Sub(s, e) seen.Add(String.Join(",", "AfterOff", e.offDate.ToString("yyyy/MM/dd"), e.rokuyouName))
            ' The tag is registered before the first press so that every event's dateTag reads
            ' "memo".
            f.AxTaskCal1.RegDateTag(#5/6/2026#, "memo")
            PressDate(f, #5/6/2026#)
            Assert.True(f.AxTaskCal1.get_OnExists(#5/6/2026#))
            PressDate(f, #5/6/2026#)
            Assert.Equal(0S, f.AxTaskCal1.OnDaysCount)
            Dim rokuyou = f.AxTaskCal1.get_DateInfo(#5/6/2026#).RokuyouName
            ' The rokuyou number and name are read back from get_DateInfo rather than fixed, so
            ' only the holiday fields (holiday True, substitute True, user date False) and the tag
            ' are pinned. The Before event of each press must come before its After event.
            Assert.Equal({"BeforeOn,2026/05/06,memo,False,True,振替休日,True," & f.AxTaskCal1.get_DateInfo(#5/6/2026#).intRokuyou & "," & rokuyou,
                          "AfterOn,2026/05/06,memo,True", "BeforeOff,2026/05/06,memo,True", "AfterOff,2026/05/06," & rokuyou}, seen)
        End Using
    End Sub

    <Fact>
    Public Sub CancelStopsTheChangeAndItsAfterEvent()
        Using f = MayForm()
            Dim after = 0
            ' One handler serves both presses: cancelOn is True for the first press and False
            ' afterwards.
            Dim cancelOn = True
            AddHandler f.AxTaskCal1.BeforeOnDate, Sub(s, e) e.cancel = cancelOn
            AddHandler f.AxTaskCal1.BeforeOffDate, Sub(s, e) e.cancel = True
            AddHandler f.AxTaskCal1.AfterOnDate, Sub(s, e) after += 1
            AddHandler f.AxTaskCal1.AfterOffDate, Sub(s, e) after += 1
            ' This press is cancelled, so 5/12 stays off and AfterOnDate is not raised.
            PressDate(f, #5/12/2026#)
            Assert.False(f.AxTaskCal1.get_OnExists(#5/12/2026#))
            cancelOn = False
            ' This press turns 5/12 on and raises AfterOnDate, so after becomes 1. The next press
            ' is always cancelled by BeforeOffDate, so the date stays on and after stays at 1.
            PressDate(f, #5/12/2026#)
            PressDate(f, #5/12/2026#)
            Assert.True(f.AxTaskCal1.get_OnExists(#5/12/2026#))
            Assert.Equal(1, after)
        End Using
    End Sub

    <Fact>
    Public Sub AfterOnDateColourIsTheDatesBackground()
        Using f = MayForm()
            ' The assertion below expects &HFF to come out as Color.Red. The colour set in
            ' AfterOnDate becomes the cell's background.
            AddHandler f.AxTaskCal1.AfterOnDate, Sub(s, e) e.dBColor = &HFF
            PressDate(f, #5/12/2026#)
            ' Inside samples 2 pixels in from the cell's corner, so it reads background rather
            ' than the date's text.
            Assert.Equal(Color.Red.ToArgb(), PixelAt(f, Inside(f, #5/12/2026#)))
        End Using
    End Sub

    <Fact>
    Public Sub DisabledDatesIgnoreTheMouseButCanBeAdded()
        Using f = MayForm()
            Dim events = 0
            AddHandler f.AxTaskCal1.BeforeOnDate, Sub(s, e) events += 1
            f.AxTaskCal1.AddDisableDate(#5/12/2026#)
            ' On a disabled date a mouse press raises no BeforeOnDate and selects nothing.
            PressDate(f, #5/12/2026#)
            Assert.Equal(0, events)
            Assert.False(f.AxTaskCal1.get_OnExists(#5/12/2026#))
            ' Button42 adds the date typed into its input box even though that date is disabled,
            ' and still raises no BeforeOnDate.
            ClickAnswering(f.Button42, "2026/5/12")
            Assert.True(f.AxTaskCal1.get_OnExists(#5/12/2026#))
            Assert.Equal(0, events)
        End Using
    End Sub

    <Fact>
    Public Sub SingleSelectionKeepsOneDateAndMultiSelClearsTheSelection()
        Using f = MayForm()
            PressDate(f, #5/12/2026#)
            PressDate(f, #5/13/2026#)
            ' The count of 2 shows that several dates can be selected at this point.
            Assert.Equal(2S, f.AxTaskCal1.OnDaysCount)
            ' Answering "0" clears the selection. In the mode it leaves, the two presses and the
            ' addition below end with only 5/14 selected.
            ClickAnswering(f.Button6, "0")
            Assert.Equal(0S, f.AxTaskCal1.OnDaysCount)
            PressDate(f, #5/12/2026#)
            PressDate(f, #5/13/2026#)
            ClickAnswering(f.Button42, "2026/5/14")
            Assert.Equal(1S, f.AxTaskCal1.OnDaysCount)
            Assert.True(f.AxTaskCal1.get_OnExists(#5/14/2026#))
        End Using
    End Sub

    <Fact>
    Public Sub SelectedDateButtonsListAddFindAndRemoveDates()
        Using f = MayForm()
            ' With nothing selected, Button41 reports that no date is selected.
            Click(f.Button41)
            Assert.Equal("選択状態の日付はありません。", LastResult(f))
            ClickAnswering(f.Button42, "2026/5/20")
            ' Button43 also adds a date, but 5/3 is drawn Lime while 5/20, added with Button42,
            ' takes BColorOnDate.
            ClickAnswering(f.Button43, "2026/5/3")
            ClickAnswering(f.Button42, "2026/5/11")
            Assert.Equal(Color.Lime.ToArgb(), PixelAt(f, Inside(f, #5/3/2026#)))
            Assert.Equal(f.AxTaskCal1.BColorOnDate.ToArgb(), PixelAt(f, Inside(f, #5/20/2026#)))
            Click(f.Button39)
            Assert.Equal("現在選択状態になっている日付は ( 3 ) 日あります", LastResult(f))
            Click(f.Button41)
            ' The last date added, 5/11, is reported as the previous selected date.
            Assert.Equal("直前の選択日付は '" & #5/11/2026# & "' です。", LastResult(f))
            ClickAnswering(f.Button44, "2026/5/3")
            Assert.Equal("'2026/5/3' は選択状態です。", LastResult(f))
            ClickAnswering(f.Button45, "2026/5/3")
            ClickAnswering(f.Button44, "2026/5/3")
            Assert.Equal("'2026/5/3' は選択状態ではありません。", LastResult(f))
            Click(f.Button40)
            ' The first two lines of lstResult are skipped. The remaining dates follow the order
            ' of entry, without 5/3, which Button45 removed.
            Assert.Equal({"2026/05/20", "2026/05/11"}, f.lstResult.Items.Cast(Of String).Skip(2))
            ' Button46 needs no answer and clears every selected date. ClickAnswering still closes
            ' any message box it opens.
            ClickAnswering(f.Button46)
            Assert.Equal(0S, f.AxTaskCal1.OnDaysCount)
        End Using
    End Sub

    <Fact>
    Public Sub SortOnDaysOrdersTheSelectedDates()
        Using f = MayForm()
            ' The dates are added out of order so that the ascending, descending and entry orders
            ' all differ.
            For Each day In {#5/20/2026#, #5/3/2026#, #5/11/2026#}
                f.AxTaskCal1.AddOnDate(day)
            Next
            ' Sorts with Button47 using the given answer, then lists with Button40 and joins the
            ' dates after the first two lines.
            Dim order = Function(answer As String)
                            ClickAnswering(f.Button47, answer)
                            Click(f.Button40)
                            Return String.Join(" ", f.lstResult.Items.Cast(Of String).Skip(2))
                        End Function
            Assert.Equal("2026/05/03 2026/05/11 2026/05/20", order("Asc"))
            Assert.Equal("2026/05/20 2026/05/11 2026/05/03", order("Desc"))
            Assert.Equal("2026/05/20 2026/05/03 2026/05/11", order("Entry"))
            ' An answer that is not a sort order leaves error 9 in CalError.
            ClickAnswering(f.Button47, "Up")
            Assert.Equal(9S, f.AxTaskCal1.CalError.Num)
        End Using
    End Sub

    <Fact>
    Public Sub SelectedDateErrorsAreTheControls()
        Using f = MayForm()
            ClickAnswering(f.Button42, "2026/5/20")
            ' Adding a date that is already selected sets error 5. Removing one that is not
            ' selected (5/21) sets error 6.
            ClickAnswering(f.Button43, "2026/5/20")
            Assert.Equal(5S, f.AxTaskCal1.CalError.Num)
            ClickAnswering(f.Button45, "2026/5/21")
            Assert.Equal(6S, f.AxTaskCal1.CalError.Num)
        End Using
    End Sub

    <Fact>
    Public Sub DisabledDateButtonsAddListFindAndRemoveDates()
        Using f = MayForm()
            ' A large bold font and Lime text give the disabled date's digits enough Lime pixels
            ' for CellShows to detect.
            f.AxTaskCal1.FColorDisableDate = Color.Lime
            f.AxTaskCal1.CalFont = New Font("DejaVu Sans", 14, FontStyle.Bold)
            ClickAnswering(f.Button33, "2026/5/20")
            ClickAnswering(f.Button33, "2026/5/7")
            Assert.True(CellShows(f, #5/20/2026#, Color.Lime))
            Click(f.Button37)
            Assert.Equal("無効日付は ( 2 ) 日あります", LastResult(f))
            Click(f.Button38)
            Assert.Equal({"2026/05/20", "2026/05/07"}, f.lstResult.Items.Cast(Of String).Skip(2))
            ClickAnswering(f.Button36, "2026/5/7")
            Assert.Equal("'2026/5/7' は無効状態です。", LastResult(f))
            ClickAnswering(f.Button34, "2026/5/7")
            ClickAnswering(f.Button36, "2026/5/7")
            Assert.Equal("'2026/5/7' は無効状態ではありません。", LastResult(f))
            ' Button35 clears every disabled date, so no Lime text is left in 5/20's cell.
            ClickAnswering(f.Button35)
            Assert.Equal(0S, f.AxTaskCal1.DisableDaysCount)
            Assert.False(CellShows(f, #5/20/2026#, Color.Lime))
        End Using
    End Sub

    <Fact>
    Public Sub DisabledDateErrorsAreTheControls()
        Using f = MayForm()
            ClickAnswering(f.Button33, "2026/5/20")
            ' Disabling a date twice sets error 7. Re-enabling a date that is not disabled sets
            ' error 8.
            ClickAnswering(f.Button33, "2026/5/20")
            Assert.Equal(7S, f.AxTaskCal1.CalError.Num)
            ClickAnswering(f.Button34, "2026/5/21")
            Assert.Equal(8S, f.AxTaskCal1.CalError.Num)
        End Using
    End Sub

    <Fact>
    Public Sub TagsAreRegisteredOverwrittenRemovedAndShown()
        Using f = MayForm()
            ' The snapshot is taken before any tag is set and serves as the reference for the
            ' comparisons below.
            Dim untagged = CellPixels(f, #5/12/2026#)
            f.txtDate.Text = "2026/5/12"
            f.txtTag.Text = "first"
            ' Button61 tags the date in txtDate with the text in txtTag. Clicking it again with a
            ' new text overwrites the tag.
            ClickAnswering(f.Button61)
            f.txtTag.Text = "second"
            ClickAnswering(f.Button61)
            Assert.Equal("second", f.AxTaskCal1.get_DateInfo(#5/12/2026#).Tag)
            ' A registered tag changes nothing on screen until Button11, answered "1" and "2" in
            ' its two input boxes, turns tag display on.
            Assert.Equal(untagged, CellPixels(f, #5/12/2026#))
            ClickAnswering(f.Button11, "1", "2")
            Dim tagged = CellPixels(f, #5/12/2026#)
            Assert.NotEqual(untagged, tagged)
            ' Changing DispTagLen alone must redraw the tagged cell differently.
            f.AxTaskCal1.DispTagLen = 3
            Assert.NotEqual(tagged, CellPixels(f, #5/12/2026#))
            ' Registering an empty text removes the tag, so Tag becomes Nothing and the cell
            ' matches the untagged snapshot again.
            f.txtTag.Text = ""
            ClickAnswering(f.Button61)
            Assert.Null(f.AxTaskCal1.get_DateInfo(#5/12/2026#).Tag)
            Assert.Equal(untagged, CellPixels(f, #5/12/2026#))
            f.AxTaskCal1.RegDateTag(#5/13/2026#, "third")
            ' Button62 needs no answer and removes the tag set directly through RegDateTag.
            ClickAnswering(f.Button62)
            Assert.Null(f.AxTaskCal1.get_DateInfo(#5/13/2026#).Tag)
        End Using
    End Sub

    ''' <summary>The pixels of a date's cell, as one string.</summary>
    Private Shared Function CellPixels(f As Form1, day As Date) As String
        ' The hosted control is only known as Control, so CellBounds is called late-bound by name.
        Dim cell As Rectangle = CallByName(Hosted(f), "CellBounds", CallType.Method, day)
        Dim pixels As New Text.StringBuilder()
        Using picture = Drawn(f)
            ' Every pixel of the full cell rectangle, border included, is appended column by
            ' column. Two snapshots are equal only if every pixel matches.
            For x = cell.Left To cell.Right - 1
                For y = cell.Top To cell.Bottom - 1
                    pixels.Append(picture.GetPixel(x, y).ToArgb())
                Next
            Next
        End Using
        Return pixels.ToString()
    End Function

    <Fact>
    Public Sub ResetClearsSelectedDisabledAndTaggedDates()
        Using f = MayForm()
            f.AxTaskCal1.AddOnDate(#5/12/2026#)
            f.AxTaskCal1.AddDisableDate(#5/13/2026#)
            f.AxTaskCal1.RegDateTag(#5/14/2026#, "memo")
            ' Button64 alone clears the selected dates, the disabled dates and the tags.
            ClickAnswering(f.Button64)
            Assert.Equal(0S, f.AxTaskCal1.OnDaysCount)
            Assert.Equal(0S, f.AxTaskCal1.DisableDaysCount)
            Assert.Null(f.AxTaskCal1.get_DateInfo(#5/14/2026#).Tag)
        End Using
    End Sub

    <Fact>
    Public Sub DateColourButtonsColourAndRestoreDaysOfThisMonth()
        ' A plain Form1 is used instead of MayForm because these buttons act on days of the
        ' current month.
        Using f As New Form1()
            f.AxTaskCal1.CalFont = New Font("DejaVu Sans", 14, FontStyle.Bold)
            Dim day10 = New Date(Today.Year, Today.Month, 10)
            Dim day15 = New Date(Today.Year, Today.Month, 15)
            Dim day19 = New Date(Today.Year, Today.Month, 19)
            ' Starting from the first page, Button66 is expected to leave page 13 on show, with
            ' day 10's text in &HC0C0FF.
            f.AxTaskCal1.MoveFirstCal()
            Click(f.Button66)
            Assert.Equal(13S, f.AxTaskCal1.CurPageInfo.Page)
            Assert.True(CellShows(f, day10, ColorTranslator.FromOle(&HC0C0FF)))
            ' Button67 restores day 10's text colour. Button68, after a fresh Button66, does the
            ' same.
            Click(f.Button67)
            Assert.False(CellShows(f, day10, ColorTranslator.FromOle(&HC0C0FF)))
            Click(f.Button66)
            Click(f.Button68)
            Assert.False(CellShows(f, day10, ColorTranslator.FromOle(&HC0C0FF)))
            ' Button69 colours day 15's background, and Button70 restores it to White. After
            ' Button69 again, Button71 leaves day 19 White.
            Click(f.Button69)
            Assert.Equal(ColorTranslator.FromOle(&HC0C0FF).ToArgb(), PixelAt(f, Inside(f, day15)))
            Click(f.Button70)
            Assert.Equal(Color.White.ToArgb(), PixelAt(f, Inside(f, day15)))
            Click(f.Button69)
            Click(f.Button71)
            Assert.Equal(Color.White.ToArgb(), PixelAt(f, Inside(f, day19)))
        End Using
    End Sub

End Class
