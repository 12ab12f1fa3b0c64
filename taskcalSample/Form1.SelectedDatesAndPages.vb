' Click handlers for a demo form that exercise the AxTaskCal1 calendar control's disabled-date,
' selected-date and page APIs, and show results in lstResult or a message box. Each read-only
' handler clears lstResult, writes a header and a blank line, then appends values read from the
' control. Each handler that takes input prompts with InputBox, checks the text with IsDate or
' IsNumeric, and calls the control inside Try. On failure it shows CalError's number and
' description when Num is non-zero, else the exception message, and exits before its success
' message. Option Strict Off lets the Object results of InputBox and CurOnDate be concatenated,
' compared and converted through late binding.
Option Strict Off
Option Explicit On

Imports TaskCalCC
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
		Dim nDisableDaysCount As Short
		lstResult.Items.Clear()
		lstResult.Items.Add("--- DisableDaysCountﾌﾟﾛﾊﾟﾃｨ ---")
		lstResult.Items.Add("")
		' This is the same count that Button38 uses as its loop bound.
		nDisableDaysCount = AxTaskCal1.DisableDaysCount
		lstResult.Items.Add("無効日付は ( " & nDisableDaysCount & " ) 日あります")
	End Sub

	Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
		Dim ds As _TypeDisableDateList
		Dim d As Date
		Dim i As Short
		lstResult.Items.Clear()
		lstResult.Items.Add("--- DisableDateﾌﾟﾛﾊﾟﾃｨ ---")
		lstResult.Items.Add("")

		' Indices run from zero to count minus one, and the bound is evaluated once when the loop
		' starts. With a count of 0 the upper bound is -1, the body never runs, and only the
		' header appears.
		For i = 0 To AxTaskCal1.DisableDaysCount - 1
			ds = AxTaskCal1.get_DisableDays(i)
			d = ds.DisableDate
			' Format zero-pads with "yyyy/MM/dd", so 1 January 2008 is listed as "2008/01/01";
			' capital MM is the month, while lower-case mm would be minutes.
			lstResult.Items.Add(Format(d, "yyyy/MM/dd"))
		Next
	End Sub

	Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
		Dim nOnDaysCount As Short
		lstResult.Items.Clear()
		lstResult.Items.Add("--- OnDaysCountﾌﾟﾛﾊﾟﾃｨ ---")
		lstResult.Items.Add("")
		nOnDaysCount = AxTaskCal1.OnDaysCount
		lstResult.Items.Add("現在選択状態になっている日付は ( " & nOnDaysCount & " ) 日あります")
	End Sub

	Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click

		Dim os As _TypeOnDateList
		Dim d As Date
		Dim i As Short
		lstResult.Items.Clear()
		lstResult.Items.Add("--- OnDateﾌﾟﾛﾊﾟﾃｨ ---")
		lstResult.Items.Add("")

		' Dates are listed in the control's current order. Button47's success message points here
		' so the user can see the effect of SortOnDays.
		For i = 0 To AxTaskCal1.OnDaysCount - 1
			os = AxTaskCal1.get_OnDays(i)
			d = os.OnDate
			lstResult.Items.Add(Format(d, "yyyy/MM/dd"))
		Next
	End Sub

	Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
		Dim retDate As Object
		lstResult.Items.Clear()
		lstResult.Items.Add("--- CurOnDateﾌﾟﾛﾊﾟﾃｨ ---")
		lstResult.Items.Add("")
		retDate = AxTaskCal1.CurOnDate
		'retDateに値が入っていなければ"選択状態の日付はありません"と表示しておしまい
		'値が入っていればその値を表示する
		If retDate Is DBNull.Value Then
			lstResult.Items.Add("選択状態の日付はありません。")
		Else
			' Any value that is not DBNull is joined by late-bound & in its default string form,
			' not the yyyy/MM/dd form used by the lists.
			lstResult.Items.Add("直前の選択日付は '" & retDate & "' です。")
		End If

	End Sub

	Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
		Dim iDate As Object
		iDate = InputBox("選択状態にする日付を入力してください(Ex 2008/1/1)AddOnDate")
		' IsDate screens the text so that CDate only sees parseable input. A cancelled InputBox
		' returns "", which fails IsDate and leads to the format hint.
		If IsDate(iDate) Then
			Try
				AxTaskCal1.AddOnDate(CDate(iDate))
			Catch ex As Exception
				' A non-zero CalError.Num means the control recorded its own error, so its number
				' and description are shown. Otherwise the .NET exception message is used, which
				' also covers conversion failures inside the Try.
				If AxTaskCal1.CalError.Num <> 0 Then
					MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
				Else
					MsgBox(ex.Message)
				End If
				' Exit Sub skips the success message, so that message appears only when AddOnDate
				' returned without throwing.
				Exit Sub
			End Try
			MsgBox("'" & iDate & "' を選択日付として登録しました。")
		Else
			MsgBox("日付'yyyy/mm/dd'を入力してください。")
		End If
	End Sub

	Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
		Dim iDate As Object
		iDate = InputBox("選択状態にする日付を入力してください(Ex 2008/1/1)AddOnDate")
		If IsDate(iDate) Then
			Try
				' The flow is the same as Button42, except that AddOnDate gets &HFF00 as a second
				' argument.
				AxTaskCal1.AddOnDate(CDate(iDate), &HFF00)
			Catch ex As Exception
				If AxTaskCal1.CalError.Num <> 0 Then
					MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
				Else
					MsgBox(ex.Message)
				End If
				Exit Sub
			End Try
			MsgBox("'" & iDate & "' を選択日付として登録しました。")
		Else
			MsgBox("日付'yyyy/mm/dd'を入力してください。")
		End If
	End Sub

	Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click

		Dim iDate As Object
		Dim blnFlag As Boolean = True
		Dim retVal As Boolean
		' Declared at method level, so Catch ex below assigns to this variable instead of
		' declaring a new one.
		Dim ex As Exception
		iDate = InputBox("選択状態を確認する日付を入力してください(Ex 2008/1/1)", "OnExists")
		If IsDate(iDate) Then
			lstResult.Items.Clear()
			lstResult.Items.Add("-------------- OnExistsﾌﾟﾛﾊﾟﾃｨ --------------")
			Try
				' get_OnExists is the accessor form of the parameterised OnExists property, taking
				' the converted date as its index.
				retVal = AxTaskCal1.get_OnExists(CDate(iDate))
			Catch ex
				If AxTaskCal1.CalError.Num <> 0 Then
					MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
				Else
					MsgBox(ex.Message)
				End If
				Exit Sub
			End Try
			If retVal = False Then
				lstResult.Items.Add("'" & iDate & "' は選択状態ではありません。")
			ElseIf retVal = blnFlag Then
				lstResult.Items.Add("'" & iDate & "' は選択状態です。")
			End If
		Else
			MsgBox("日付'yyyy/mm/dd'を入力してください。")
		End If

	End Sub

	Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
		Dim iDate As Object
		iDate = InputBox("選択状態を解除する日付を入力してください(Ex 2008/1/1)", "RemoveOnDate")
		If IsDate(iDate) Then
			Try
				' The release message below is shown only if RemoveOnDate returns without
				' throwing.
				AxTaskCal1.RemoveOnDate(CDate(iDate))
			Catch ex As Exception
				If AxTaskCal1.CalError.Num <> 0 Then
					MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
				Else
					MsgBox(ex.Message)
				End If
				Exit Sub
			End Try
			MsgBox("'" & iDate & "' の選択状態を解除しました。")
		Else
			MsgBox("日付'yyyy/mm/dd'を入力してください。")
		End If
	End Sub

	Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
		' No Try here, so any exception from ClearOnDays leaves the handler before the message is
		' shown.
		AxTaskCal1.ClearOnDays()
		MsgBox("全ての日付の選択状態を解除しました。")
	End Sub

	Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
		Dim vntOrder As Object
		vntOrder = InputBox("並び替え順を入力してください('Entry' - 入力順 , 'Asc' - 昇順 , 'Desc' - 降順)", "SortOnDays")
		' The late-bound comparison sends both a cancel and empty input to the Else hint. Any
		' other text, including words other than Entry, Asc or Desc, is passed through unchecked,
		' and a rejection shows up only through the Catch.
		If vntOrder <> "" Then
			Try
				AxTaskCal1.SortOnDays(CStr(vntOrder))
			Catch ex As Exception
				If AxTaskCal1.CalError.Num <> 0 Then
					MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
				Else
					MsgBox(ex.Message)
				End If
				Exit Sub
			End Try
			MsgBox("'" & vntOrder & "' で並び替えを行いました。" & vbNewLine & "OnDaysﾌﾟﾛﾊﾟﾃｨの値で結果を確認してくだい。")
		Else
			MsgBox("並び替え順を入力してください('Entry' - 入力順 , 'Asc' - 昇順 , 'Desc' - 降順)")
		End If
	End Sub

	Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click

		Dim retpage As Short
		lstResult.Items.Clear()
		lstResult.Items.Add("--- CalPageCountﾌﾟﾛﾊﾟﾃｨ ---")
		lstResult.Items.Add("")
		' The count is read into a Short and shown as is.
		retpage = AxTaskCal1.CalPageCount
		lstResult.Items.Add("このカレンダーは ( " & retpage & " ) ﾍﾟｰｼﾞあります")
	End Sub

	Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
		Dim nPage As Short
		Dim nCount As Short
		Dim mLastDate As Date
		Dim bFirst As Boolean
		Dim bLast As Boolean
		Dim isUru As Boolean
		Dim nYear, nMonth As Short
		lstResult.Items.Clear()
		lstResult.Items.Add("--- CurPageInfoﾌﾟﾛﾊﾟﾃｨ ---")
		lstResult.Items.Add("")
		' Each field is read from CurPageInfo by a separate property access.
		nPage = AxTaskCal1.CurPageInfo.Page
        nYear = AxTaskCal1.CurPageInfo.Year
		nMonth = AxTaskCal1.CurPageInfo.Month
		mLastDate = AxTaskCal1.CurPageInfo.MLastDate
		nCount = AxTaskCal1.CurPageInfo.DateCount
		bFirst = AxTaskCal1.CurPageInfo.FirstPage
		bLast = AxTaskCal1.CurPageInfo.LastPage
        isUru = AxTaskCal1.CurPageInfo.UruDoshi
		lstResult.Items.Add("現在表示されているのは ( " & nPage & " ) ﾍﾟｰｼﾞ目です")
        ' The first-page flag is tested before the last-page flag, so when both are True only the
        ' first-page line is added.
        If bFirst = True Then
            lstResult.Items.Add("先頭ﾍﾟｰｼﾞです")
        ElseIf bLast = True Then
            lstResult.Items.Add("最終ﾍﾟｰｼﾞです")
        Else
            lstResult.Items.Add("先頭ﾍﾟｰｼﾞでも最終ﾍﾟｰｼﾞでもありません")
        End If
        ' The leap-year line depends only on UruDoshi, not on nYear.
        If isUru = True Then
            lstResult.Items.Add("閏年です")
        Else
            lstResult.Items.Add("閏年ではありません")
        End If
        lstResult.Items.Add("現在表示されている年月は ( " & nYear & "/" & nMonth & " ) です")
        ' mLastDate is a Date joined with &, so it appears in the default date-to-string form.
        lstResult.Items.Add("現在表示されている年月の月末日は ( " & mLastDate & " ) です")
        lstResult.Items.Add("現在表示されている年月の日数は ( " & nCount & " ) です")

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    Private Sub Tab07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab07.Click

    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Dim vntpage As Object
        Dim nPage As Short
        Dim nCount As Short
        Dim mLastDate As Date
        Dim bFirst As Boolean
        Dim bLast As Boolean
        Dim isUru As Boolean
        Dim ex As Exception
        Dim nYear, nMonth As Short
        vntpage = InputBox("ﾍﾟｰｼﾞ数を入力してください。", "PageInfo")
        ' IsNumeric accepts text such as "2.5" or "99999". CShort inside the Try rounds half to
        ' even, so "2.5" becomes page 2. For "99999" CShort throws OverflowException, which the
        ' Catch shows through ex.Message when CalError.Num is zero.
        If IsNumeric(vntpage) Then
            lstResult.Items.Clear()
            lstResult.Items.Add("--- PageInfoﾌﾟﾛﾊﾟﾃｨ ---")
            lstResult.Items.Add("")
            Try
                ' get_PageInfo is called once per field, eight calls with the same converted
                ' index. If any call throws, the remaining fields are skipped and the handler
                ' exits through the Catch.
                nPage = AxTaskCal1.get_PageInfo(CShort(vntpage)).Page
                nYear = AxTaskCal1.get_PageInfo(CShort(vntpage)).Year
                nMonth = AxTaskCal1.get_PageInfo(CShort(vntpage)).Month
                mLastDate = AxTaskCal1.get_PageInfo(CShort(vntpage)).MLastDate
                nCount = AxTaskCal1.get_PageInfo(CShort(vntpage)).DateCount
                bFirst = AxTaskCal1.get_PageInfo(CShort(vntpage)).FirstPage
                bLast = AxTaskCal1.get_PageInfo(CShort(vntpage)).LastPage
                isUru = AxTaskCal1.get_PageInfo(CShort(vntpage)).UruDoshi
            Catch ex
                If AxTaskCal1.CalError.Num <> 0 Then
                    MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
                Else
                    MsgBox(ex.Message)
                End If
                Exit Sub
            End Try
            ' nPage comes from the PageInfo result rather than from the typed text.
            lstResult.Items.Add("指定されたのは ( " & nPage & " ) ﾍﾟｰｼﾞ目です")
            If bFirst = True Then
                lstResult.Items.Add("先頭ﾍﾟｰｼﾞです")
            ElseIf bLast = True Then
                lstResult.Items.Add("最終ﾍﾟｰｼﾞです")
            Else
                lstResult.Items.Add("先頭ﾍﾟｰｼﾞでも最終ﾍﾟｰｼﾞでもありません")
            End If
            If isUru = True Then
                lstResult.Items.Add("閏年です")
            Else
                lstResult.Items.Add("閏年ではありません")
            End If
            lstResult.Items.Add("指定ﾍﾟｰｼﾞの年月は ( " & nYear & "/" & nMonth & " ) です")
            lstResult.Items.Add("指定ﾍﾟｰｼﾞの年月の月末日は ( " & mLastDate & " ) です")
            lstResult.Items.Add("指定ﾍﾟｰｼﾞの年月の日数は ( " & nCount & " ) です")
        Else
            MsgBox("ﾍﾟｰｼﾞ数を入力してください。")
        End If
    End Sub

    '----------------------------------------------------------------------
    ' ymPage Property
    '----------------------------------------------------------------------
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        Dim ryear, rmonth As Object
        Dim retVal As Short
        ryear = InputBox("年(西暦4桁)を入力してください", "ymPage")
        rmonth = InputBox("月を入力してください", "ymPage")
        ' And evaluates both IsNumeric calls, and both prompts are shown before either is checked,
        ' so a bad year is reported only after the month has been asked for.
        If IsNumeric(ryear) = True And IsNumeric(rmonth) = True Then
            Try
                ' The year and month are converted inside the Try, so a value outside the Short
                ' range is caught and reported like a control error.
                retVal = AxTaskCal1.get_ymPage(CShort(ryear), CShort(rmonth))
            Catch ex As Exception
                If AxTaskCal1.CalError.Num <> 0 Then
                    MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
                Else
                    MsgBox(ex.Message)
                End If
                Exit Sub
            End Try
            lstResult.Items.Clear()
            lstResult.Items.Add("-------- ymPageﾌﾟﾛﾊﾟﾃｨ ------------")
            ' A result of 0 is reported as no page for that year and month; any other value is
            ' shown as the page number.
            If retVal <> 0 Then
                lstResult.Items.Add(ryear & "/" & rmonth & " は" & retVal & " ﾍﾟｰｼﾞ にあります")
            Else
                lstResult.Items.Add(ryear & "/" & rmonth & " のﾍﾟｰｼﾞはありません")
            End If
        Else
            MsgBox("西暦で年4桁と月を入力してください。")
        End If
    End Sub

    '----------------------------------------------------------------------
    ' BeforeOnDate Event (Sample Event Do No thing)
    '----------------------------------------------------------------------
    Private Sub AxTaskCal1_BeforeOnDate(ByVal sender As System.Object, ByVal e As AxTaskCalCC.__TaskCal_BeforeOnDateEvent) Handles AxTaskCal1.BeforeOnDate
    End Sub

    '----------------------------------------------------------------------
    ' MoveNextCal Method
    '----------------------------------------------------------------------
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        ' Called without Try, so an exception from the control propagates out of the handler.
        AxTaskCal1.MoveNextCal()

    End Sub

    '----------------------------------------------------------------------
    ' MovePrevCal Method
    '----------------------------------------------------------------------
    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        AxTaskCal1.MovePrevCal()

    End Sub

    Private Sub Label79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label79.Click

    End Sub

    '----------------------------------------------------------------------
    ' RestrictPage / AddPage Method
    '----------------------------------------------------------------------
    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        ' The range is first restricted to January of the current year, and then months 3 to 11 in
        ' steps of two are added. According to the closing message, this leaves a calendar of this
        ' year's six odd months: 1, 3, 5, 7, 9 and 11.
        AxTaskCal1.RestrictPage(CShort(Now.Year), 1, CShort(Now.Year), 1)
        AxTaskCal1.AddPage(CShort(Now.Year), 3)
        AxTaskCal1.AddPage(CShort(Now.Year), 5)
        AxTaskCal1.AddPage(CShort(Now.Year), 7)
        AxTaskCal1.AddPage(CShort(Now.Year), 9)
        AxTaskCal1.AddPage(CShort(Now.Year), 11)
        MsgBox("今年の奇数月のみのｶﾚﾝﾀﾞｰを作成しました。" & vbNewLine & "移動ﾎﾞﾀﾝ等で確認してください")
    End Sub

    '----------------------------------------------------------------------
    ' MoveLastCal Method
    '----------------------------------------------------------------------
    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ' Like the other move handlers, this has no Try and gives no confirmation message.
        AxTaskCal1.MoveLastCal()
    End Sub

    '----------------------------------------------------------------------
    ' MoveDirectCal Method
    '----------------------------------------------------------------------
    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        Dim ryear, rmonth As Object
        ryear = InputBox("移動する年(西暦4桁)を入力してください", "MoveDirectCal")
        rmonth = InputBox("移動する月を入力してください", "MoveDirectCal")
        If IsNumeric(ryear) = True And IsNumeric(rmonth) = True Then
            Try
                ' Both conversions happen inside the Try, so an out-of-range year or month is
                ' reported through the same Catch as a failed move.
                AxTaskCal1.MoveDirectCal(CShort(ryear), CShort(rmonth))
            Catch ex As Exception
                If AxTaskCal1.CalError.Num <> 0 Then
                    MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
                Else
                    MsgBox(ex.Message)
                End If
                Exit Sub
            End Try
            ' The list is cleared only after the move succeeds, so a failed move leaves the
            ' previous results in place.
            lstResult.Items.Clear()
            lstResult.Items.Add("-------- MoveDirectCalﾒｿｯﾄﾞ ------------")
            lstResult.Items.Add(ryear & "/" & rmonth & " に移動しました")
        Else
            MsgBox("西暦で年4桁と月を入力してください。")
        End If
    End Sub

End Class
