' Drives a TaskCal ActiveX calendar control (AxTaskCal1) from a sample form, with each button
' handler exercising one property or method of the control. On/off style properties are changed
' through an InputBox that shows the current value and accepts only "0" or "1", while color and
' font properties go through the standard ColorDialog and FontDialog, seeded with the current
' value. Counts and lists are written into the lstResult list box, which each listing handler
' clears first. The year-based buttons depend on call order, because YearHolyDays and YearUserDays
' report whatever the last GetYearHolyDays or GetYearUserDays call computed. Handlers that pass a
' year or date to the control catch exceptions and show the control's CalError number and
' description when it is set, otherwise the exception text.
Imports TaskCalCC

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Buttons 1 through 10 share one pattern: the prompt shows the meaning of 0 and 1 and the
    ''' property's current value, and the property is written only when the reply is exactly one of
    ''' those two strings.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sVal As String

        sVal = InputBox("CalBorderStyle(1-実線 , 0 -なし)" & Environment.NewLine & _
                        "現在の値は ( " & AxTaskCal1.CalBorderStyle & " )です")
        ' Cancelling the InputBox returns an empty string, which matches neither "1" nor "0", so
        ' the property is left unchanged; padded input such as " 1" is also rejected because the
        ' comparison is exact.
        If sVal = "1" Or sVal = "0" Then
            ' The string "1" or "0" is assigned directly and relies on Visual Basic's implicit
            ' conversion to the property's own type.
            AxTaskCal1.CalBorderStyle = sVal
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sVal As String

        sVal = InputBox("Appearance (0-ﾌﾗｯﾄ , 1-3D)" & Environment.NewLine & _
                        "現在の値は ( " & AxTaskCal1.CalAppearance & " )です")
        If sVal = "1" Or sVal = "0" Then
            AxTaskCal1.CalAppearance = sVal
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim sVal As String

        ' Reki switches the year display between the Western calendar (0) and the Japanese era
        ' calendar (1), as the prompt states.
        sVal = InputBox("暦表示(0-西暦 , 1-和暦)" & Environment.NewLine & _
                        "現在の値は ( " & AxTaskCal1.Reki & " )です")
        If sVal = "1" Or sVal = "0" Then
            AxTaskCal1.Reki = sVal
        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim sVal As String

        ' Youbi selects the weekday label language: 0 gives Japanese names, 1 gives English
        ' abbreviations.
        sVal = InputBox("曜日の言語(0-日・月 , 1-Sun・Mun)" & Environment.NewLine & _
                        "現在の値は ( " & AxTaskCal1.Youbi & " )です")
        If sVal = "1" Or sVal = "0" Then
            AxTaskCal1.Youbi = sVal
        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim sVal As String

        ' UseMoveCmd shows (1) or hides (0) the control's year and month navigation buttons.
        sVal = InputBox("年月の移動ﾎﾞﾀﾝの表示／非表示 (1 -表示 , 0-非表示)" & Environment.NewLine & _
                        "現在の値は ( " & AxTaskCal1.UseMoveCmd & " )です")
        If sVal = "1" Or sVal = "0" Then
            AxTaskCal1.UseMoveCmd = sVal
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim sVal As String

        sVal = InputBox("複数日付選択( 1-複数 , 0-単一)" & Environment.NewLine & _
                        "現在の値は ( " & AxTaskCal1.MultiSel & " )です")
        If sVal = "1" Or sVal = "0" Then
            AxTaskCal1.MultiSel = sVal
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim sVal As String

        ' Buttons 7 to 10 toggle which tooltip content the control shows: holiday names, user date
        ' names, rokuyou, and Tag values.
        sVal = InputBox("祝祭日名称の表示( 0-表示しない , 1-表示する)" & Environment.NewLine & _
                        "現在の値は ( " & AxTaskCal1.TipHolyDay & " )です")
        If sVal = "1" Or sVal = "0" Then
            AxTaskCal1.TipHolyDay = sVal
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim sVal As String

        sVal = InputBox("ﾕｰｻﾞｰ日付名称の表示( 0-表示しない , 1-表示する)" & Environment.NewLine & _
                        "現在の値は ( " & AxTaskCal1.TipUserDate & " )です")
        If sVal = "1" Or sVal = "0" Then
            AxTaskCal1.TipUserDate = sVal
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim sVal As String

        sVal = InputBox("六曜の表示( 0-表示しない , 1-表示する)" & Environment.NewLine & _
                        "現在の値は ( " & AxTaskCal1.TipRokuyou & " )です")
        If sVal = "1" Or sVal = "0" Then
            AxTaskCal1.TipRokuyou = sVal
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim sVal As String

        sVal = InputBox("Tag値の表示( 0-表示しない , 1-表示する)" & Environment.NewLine & _
                        "現在の値は ( " & AxTaskCal1.TipTag & " )です")
        If sVal = "1" Or sVal = "0" Then
            AxTaskCal1.TipTag = sVal
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Buttons 12 to 20 share one pattern: the dialog is seeded with the property's current
        ' color so it opens on that color, and the property is written back only when the dialog
        ' closes with OK.
        Dim dlg As New ColorDialog()
        dlg.Color = AxTaskCal1.FColorWeekDay

        ' Any result other than OK, such as Cancel, leaves the control's color as it was.
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxTaskCal1.FColorWeekDay = dlg.Color
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim dlg As New ColorDialog()
        dlg.Color = AxTaskCal1.BColorControl

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxTaskCal1.BColorControl = dlg.Color
        End If
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim dlg As New ColorDialog()
        dlg.Color = AxTaskCal1.FColorUserDate

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxTaskCal1.FColorUserDate = dlg.Color
        End If
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim dlg As New ColorDialog()
        dlg.Color = AxTaskCal1.BColorOnDate

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxTaskCal1.BColorOnDate = dlg.Color
        End If
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim dlg As New ColorDialog()
        dlg.Color = AxTaskCal1.FColorSaturday

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxTaskCal1.FColorSaturday = dlg.Color
        End If
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim dlg As New ColorDialog()
        dlg.Color = AxTaskCal1.FColorSunday

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxTaskCal1.FColorSunday = dlg.Color
        End If
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim dlg As New ColorDialog()
        dlg.Color = AxTaskCal1.BColorCell

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxTaskCal1.BColorCell = dlg.Color
        End If
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim dlg As New ColorDialog()
        dlg.Color = AxTaskCal1.FColorDisableDate

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxTaskCal1.FColorDisableDate = dlg.Color
        End If
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Dim dlg As New ColorDialog()
        dlg.Color = AxTaskCal1.BColorYoubi

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            AxTaskCal1.BColorYoubi = dlg.Color
        End If
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Dim dlg As FontDialog
        dlg = New FontDialog

        ' Color picking is turned off, so the dialog offers only face, size and style.
        dlg.ShowColor = False
        dlg.Font = AxTaskCal1.CalFont

        ' Unlike the color handlers, this accepts any result except Cancel instead of requiring
        ' OK.
        If dlg.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            AxTaskCal1.CalFont = dlg.Font
            ' After CalFont is assigned, size, bold and italic are also written to their separate
            ' properties so they match the chosen font.
            AxTaskCal1.CalFontSize = dlg.Font.Size
            AxTaskCal1.CalFontBold = dlg.Font.Bold
            AxTaskCal1.CalFontItalic = dlg.Font.Italic
        End If

    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim iVal As Short

        ' UseHolyDay is only read and displayed here; nothing in this form changes it.
        iVal = AxTaskCal1.UseHolyDay
        MsgBox("UseHolyDay ( 1 - 使用可 , 0 -使用不可 )" & vbCrLf & _
               "現在の値は ( " & iVal & " )です")
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Dim i As Short

        ' CurHolyDaysCount covers only the year and month the calendar currently shows, so the
        ' number changes as the user navigates months.
        i = AxTaskCal1.CurHolyDaysCount
        lstResult.Items.Clear()
        lstResult.Items.Add("--- CurHolyDaysCountﾌﾟﾛﾊﾟﾃｨ ---")
        lstResult.Items.Add("")
        lstResult.Items.Add("現在表示されている年月の祝祭日は ( " & i & " ) 日あります")

    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Dim i As Integer
        Dim pHoly As DateTime
        Dim pTag As Object
        Dim pFuri As Boolean

        lstResult.Items.Clear()
        lstResult.Items.Add("--- CurHolyDays.HolyDay , CurHolyDays.HolyDayTag , CurHolyDays.Furikae , ﾌﾟﾛﾊﾟﾃｨ ---")
        lstResult.Items.Add("")
        ' Indexes run from 0 to count minus 1: with 3 holidays it reads entries 0, 1 and 2, and
        ' with 0 holidays the range is 0 to -1, so the list holds only the header and a blank
        ' line.
        For i = 0 To AxTaskCal1.CurHolyDaysCount - 1
            ' The same entry is fetched three times, once for each field: the date, its tag and
            ' the Furikae flag.
            pHoly = AxTaskCal1.get_CurHolyDays(i).HolyDay
            pTag = AxTaskCal1.get_CurHolyDays(i).HolyDayTag
            pFuri = AxTaskCal1.get_CurHolyDays(i).Furikae
            ' CStr formats the date with the current culture, a tag of Nothing concatenates as
            ' empty text, and the Boolean appears as True or False.
            lstResult.Items.Add(CStr(pHoly) & " ( " & pTag & " ) " & pFuri)
        Next
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Dim iYear As String

        iYear = InputBox("何年の祝祭日？(西暦4桁)GetYearHolyDays")

        ' IsNumeric accepts any numeric text, so the four-digit rule in the prompt is not enforced
        ' here; a value such as 12 is passed on for the control to accept or reject.
        If IsNumeric(iYear) Then
            Try
                ' The string is handed to the control and converted to the parameter type on the
                ' call; the results are stored in the control and are read later by Buttons 26 and
                ' 27.
                AxTaskCal1.GetYearHolyDays(iYear)
            Catch ex As Exception
                ' A nonzero CalError.Num means the control recorded its own error, and its number
                ' and description are shown; otherwise the exception text is the only information
                ' available.
                If (AxTaskCal1.CalError.Num <> 0) Then
                    MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
                Else
                    MsgBox(ex.Message)
                End If
                ' Leaving here skips the success message, so it appears only when the control did
                ' not throw.
                Exit Sub
            End Try

            ' The message only confirms that the calculation ran; the actual results are read
            ' through the YearHolyDaysCount and YearHolyDays buttons.
            MsgBox("計算しました。YearHolyDaysCount、YearHolyDaysﾎﾞﾀﾝで結果を確認してください。")
        Else
            MsgBox("西暦で年4桁を入力してください。")
            Exit Sub
        End If
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim iCount As Short

        ' The count reflects the most recent successful GetYearHolyDays call, so Button 25 must be
        ' run first to choose the year.
        iCount = AxTaskCal1.YearHolyDaysCount

        lstResult.Items.Clear()
        lstResult.Items.Add("--- YearHolyDaysCountﾌﾟﾛﾊﾟﾃｨ ---")
        lstResult.Items.Add("")
        lstResult.Items.Add("直前のGetYearHolyDaysﾒｿｯﾄﾞで計算された年の祝祭日は ( " & iCount & " ) 日あります")

    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Dim i As Integer
        Dim pHoly As DateTime
        Dim pTag As Object
        Dim pFuri As Boolean

        lstResult.Items.Clear()
        lstResult.Items.Add("--- 直前のGetYearHolyDaysﾒｿｯﾄﾞで計算されたYearHolyDays.HolyDay , YearolyDays.HolyDayTag , YearHolyDays.Furikae , ﾌﾟﾛﾊﾟﾃｨ ---")
        lstResult.Items.Add("")
        ' Reads the per-year table filled by GetYearHolyDays, using the same zero-based loop as
        ' the current-month holiday listing.
        For i = 0 To AxTaskCal1.YearHolyDaysCount - 1
            pHoly = AxTaskCal1.get_YearHolyDays(i).HolyDay
            pTag = AxTaskCal1.get_YearHolyDays(i).HolyDayTag
            pFuri = AxTaskCal1.get_YearHolyDays(i).Furikae
            lstResult.Items.Add(CStr(pHoly) & " ( " & pTag & " ) " & pFuri)
        Next
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Dim iCount As Short

        lstResult.Items.Clear()
        lstResult.Items.Add("--- CurUserDaysCountﾌﾟﾛﾊﾟﾃｨ ---")
        lstResult.Items.Add("")


        ' CurUserDaysCount is limited to the month the calendar currently shows, like
        ' CurHolyDaysCount.
        iCount = AxTaskCal1.CurUserDaysCount

        lstResult.Items.Add("現在表示されている年月のﾕｰｻﾞｰ日付は ( " & iCount & " ) 日あります")


    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Dim i As Integer
        Dim pUserDate As DateTime
        Dim pUserTag As Object

        lstResult.Items.Clear()
        lstResult.Items.Add("--- CurUserDays.UserDate , CurUserDays.UserDateTag  ﾌﾟﾛﾊﾟﾃｨ ---")
        lstResult.Items.Add("")
        ' User date entries carry only a date and a tag, with no Furikae flag, so each line has
        ' two parts.
        For i = 0 To AxTaskCal1.CurUserDaysCount - 1
            pUserDate = AxTaskCal1.get_CurUserDays(i).UserDate
            pUserTag = AxTaskCal1.get_CurUserDays(i).UserDateTag
            lstResult.Items.Add(CStr(pUserDate) & " ( " & pUserTag & " ) ")
        Next

    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Dim iYear As Object

        ' Unlike the holiday-year prompt, this one passes a dialog title, and the reply is kept as
        ' Object rather than String.
        iYear = InputBox("何年のﾕｰｻﾞｰ日付？(西暦4桁)", "GetYearUserDays")

        If IsNumeric(iYear) Then
            Try
                ' The reply is passed to the control as Object; the results are then read through
                ' Buttons 31 and 32.
                AxTaskCal1.GetYearUserDays(iYear)
            Catch ex As Exception
                If (AxTaskCal1.CalError.Num <> 0) Then
                    MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
                Else
                    MsgBox(ex.Message)
                End If
                Exit Sub
            End Try

            MsgBox("計算しました。YearUserDaysCount、YearUserDaysﾎﾞﾀﾝで結果を確認してください。")
        Else
            MsgBox("西暦で年4桁を入力してください。")
            Exit Sub
        End If
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Dim iCount As Short

        lstResult.Items.Clear()
        lstResult.Items.Add("--- YearUserDaysCountﾟﾛﾊﾟﾃｨ ---")
        lstResult.Items.Add("")


        ' Depends on an earlier successful GetYearUserDays call from Button 30 to choose the year.
        iCount = AxTaskCal1.YearUserDaysCount

        lstResult.Items.Add("直前のGetYearUserDaysﾒｿｯﾄﾞで計算された年のﾕｰｻﾞｰ日付は ( " & iCount & " ) 日あります")
    End Sub


    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Dim i As Integer
        Dim pUserDate As DateTime
        Dim pUserTag As Object

        lstResult.Items.Clear()
        lstResult.Items.Add("--- 直前のGetYearUserDaysﾒｿｯﾄﾞで計算されたYearUserDays.UserDate , YearUserDays.UserDateTag  ﾌﾟﾛﾊﾟﾃｨ ---")
        lstResult.Items.Add("")
        ' With 0 user dates for the year, the loop body never runs and only the header is listed.
        For i = 0 To AxTaskCal1.YearUserDaysCount - 1
            pUserDate = AxTaskCal1.get_YearUserDays(i).UserDate
            pUserTag = AxTaskCal1.get_YearUserDays(i).UserDateTag
            lstResult.Items.Add(CStr(pUserDate) & " ( " & pUserTag & " ) ")
        Next

    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Dim iDate As Object

        iDate = InputBox("無効にする日付を入力してください(Ex 2008/1/1)", "AddDisableDate")
        ' IsDate accepts text such as "2008/1/1"; an empty reply from Cancel fails it and shows
        ' the format message instead.
        If IsDate(iDate) Then

            Try
                ' The raw input text, not a parsed DateTime, is passed to the control, which
                ' converts it.
                AxTaskCal1.AddDisableDate(iDate)
            Catch ex As Exception
                If (AxTaskCal1.CalError.Num <> 0) Then
                    MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
                Else
                    MsgBox(ex.Message)
                End If

                Exit Sub
            End Try

            ' The confirmation echoes the text exactly as typed, not a reformatted date.
            MsgBox("'" & iDate & "' を無効日付として登録しました。")

        Else
            MsgBox("日付'yyyy/mm/dd'を入力してください。")
            Exit Sub
        End If
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Dim iDate As Object

        iDate = InputBox("無効状態を解除する日付を入力してください(Ex 2008/1/1)", "RemoveDisableDate")
        If IsDate(iDate) Then
            Try
                ' Uses the same input checks and error reporting as AddDisableDate, but removes
                ' the date from the disabled set.
                AxTaskCal1.RemoveDisableDate(iDate)
            Catch ex As Exception
                If (AxTaskCal1.CalError.Num <> 0) Then
                    MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
                Else
                    MsgBox(ex.Message)
                End If
                Exit Sub
            End Try

            MsgBox("'" & iDate & "' の無効状態を解除しました。")

        Else
            MsgBox("日付'yyyy/mm/dd'を入力してください。")
            Exit Sub
        End If
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' ClearDisableDays is called without a Try block, so any exception it raises is not caught
        ' in this handler.
        AxTaskCal1.ClearDisableDays()
        MsgBox("全ての日付の無効状態を解除しました。")
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Dim blnFlag As Boolean
        Dim iDate As Object
        Dim retVal As Boolean

        ' blnFlag is set to True here and never changed.
        blnFlag = True

        ' The list box is cleared only after the date passes IsDate, so invalid input leaves the
        ' previous results on screen.
        iDate = InputBox("無効状態を確認する日付を入力してください(Ex 2008/1/1)", "DisableExists")

        If IsDate(iDate) Then
            lstResult.Items.Clear()
            lstResult.Items.Add("-------------- DisableExistsﾌﾟﾛﾊﾟﾃｨ --------------")
            Try
                ' get_DisableExists is the indexed property accessor taking the date; it returns
                ' True when that date is currently disabled.
                retVal = AxTaskCal1.get_DisableExists(iDate)
            Catch ex As Exception
                If (AxTaskCal1.CalError.Num <> 0) Then
                    MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
                Else
                    MsgBox(ex.Message)
                End If
                Exit Sub
            End Try

            ' A False result is reported directly; the True case is handled in the Else branch.
            If retVal = False Then
                lstResult.Items.Add("'" & iDate & "' は無効状態ではありません。")
            Else
                ' blnFlag is always True at this point, so this branch runs whenever retVal is True.
                If retVal = blnFlag Then
                    lstResult.Items.Add("'" & iDate & "' は無効状態です。")
                End If
            End If


        Else
            MsgBox("日付'yyyy/mm/dd'を入力してください。")
            Exit Sub
        End If

    End Sub

End Class
