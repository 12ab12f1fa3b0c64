' Event handlers for a form's buttons that drive the AxTaskCal1 calendar control: moving to,
' adding and restricting pages, setting and reading per-day tags and info, resetting, exporting a
' period to a file, colouring days and switching holiday use. Most handlers check the text boxes
' or InputBox replies, call one control method and report the outcome by MsgBox or in lstResult.
' Guarded calls catch exceptions the same way: if CalError.Num is 0 the .NET exception message is
' shown, otherwise the control's own number and description. The colour handlers first move the
' calendar to the current year and month and then work on fixed days of that month. Option Strict
' Off lets Object values go straight into the control's parameters and lets numbers and Booleans
' join strings with &.
Option Strict Off
Option Explicit On

Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Asks for a page number and moves the control to it, then writes a short report to lstResult.
	''' </summary>
	Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
		
		Dim vntpage As Object
		
		
		vntpage = InputBox("移動するﾍﾟｰｼﾞを入力してください", "MoveDirectPage")
		
		
		'キャンセルを押された場合は処理しない。
		If IsNumeric(vntpage) = False Then
			MsgBox("移動するﾍﾟｰｼﾞを入力してください。")
			Exit Sub
		End If
		
		Try
			' vntpage is still the string typed by the user; the control receives it as an Object.
			AxTaskCal1.MoveDirectPage(vntpage)
		Catch excpt As Exception
			If AxTaskCal1.CalError.Num = 0 Then
				MsgBox(excpt.Message)
			Else
				MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
			End If
			Exit Sub
		End Try
		
		' lstResult is cleared only after a successful move, so after a failure it still shows the
		' earlier report.
		lstResult.Items.Clear()
		
		lstResult.Items.Add("-------- MoveDirectPageﾒｿｯﾄﾞ ------------")
		lstResult.Items.Add(vntpage & " ﾍﾟｰｼﾞに移動しました")
		
	End Sub
	
	Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
		
		Dim vntYear As Object
		Dim vntMonth As Object
		
		' Both prompts are always shown before either reply is checked, so cancelling the year
		' prompt still brings up the month prompt.
		vntYear = InputBox("追加するﾍﾟｰｼﾞの年(西暦4桁)を入力してください", "AddPage")
		vntMonth = InputBox("追加するﾍﾟｰｼﾞの月を入力してください", "AddPage")
		
		
		'キャンセルを押された場合は処理しない。
		If IsNumeric(vntYear) = False Or IsNumeric(vntMonth) = False Then
			MsgBox("西暦で年4桁と月を入力してください。")
			Exit Sub
		End If
		
		Try
			AxTaskCal1.AddPage(vntYear, vntMonth)
		Catch excpt As Exception
			If AxTaskCal1.CalError.Num = 0 Then
				MsgBox(excpt.Message)
			Else
				MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
			End If
			Exit Sub
		End Try
		
		MsgBox("年月が追加されました。移動ボタンで結果を確認してください。")
		
	End Sub
	
	Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
		
		'キャンセルを押された場合は処理しない。
		If IsNumeric(txtFromYear.Text) = False Or IsNumeric(txtFromMonth.Text) = False Or IsNumeric(txtToYear.Text) = False Or IsNumeric(txtToMonth.Text) = False Then
			MsgBox("西暦で年4桁と月を入力してください。")
			Exit Sub
		End If
		
		
		' Both initial boxes empty uses the four-argument call; both numeric adds them as Short
		' values; any other mix, such as a year with a blank month, falls to the Else message.
		If txtInitYear.Text.Equals("") = True And txtInitMonth.Text.Equals("") = True Then
			Try
				AxTaskCal1.RestrictPage(txtFromYear.Text, txtFromMonth.Text, txtToYear.Text, txtToMonth.Text)
			Catch excpt As Exception
				If AxTaskCal1.CalError.Num = 0 Then
					MsgBox(excpt.Message)
				Else
					MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
				End If
				Exit Sub
			End Try
			MsgBox("ｶﾚﾝﾀﾞｰが再構成されました。移動ボタンで結果を確認してください。")
		ElseIf IsNumeric(txtInitYear.Text) = True And IsNumeric(txtInitMonth.Text) = True Then 
			Try
				' CShort runs inside the Try, so a numeric value too large for Short, such as
				' 99999, ends in the same Catch as a control error.
				AxTaskCal1.RestrictPage(txtFromYear.Text, txtFromMonth.Text, txtToYear.Text, txtToMonth.Text, CShort(txtInitYear.Text), CShort(txtInitMonth.Text))
			Catch excpt As Exception
				If AxTaskCal1.CalError.Num = 0 Then
					MsgBox(excpt.Message)
				Else
					MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
				End If
				Exit Sub
			End Try
			MsgBox("ｶﾚﾝﾀﾞｰが再構成されました。移動ボタンで結果を確認してください。")
		Else
			MsgBox("西暦で年4桁と月を入力してください。")
		End If
		
	End Sub
	
	Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
		
		
		
		' IsDate only checks that the text can be read as a date; RegDateTag is still given the
		' original text, not a converted Date.
		If IsDate(txtDate.Text) = False Then
			MsgBox("日付'yyyy/mm/dd'を入力してください。")
			Exit Sub
		End If
		
		Try
			AxTaskCal1.RegDateTag(txtDate.Text, txtTag.Text)
		Catch excpt As Exception
			If AxTaskCal1.CalError.Num = 0 Then
				MsgBox(excpt.Message)
			Else
				MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
			End If
			Exit Sub
		End Try
		
		' An empty tag is reported as a removal and any other text as a registration.
		If txtTag.Text.Equals("") = True Then
			MsgBox("日付Tag値を削除しました。DateInfoﾌﾟﾛﾊﾟﾃｨで確認してください。")
		Else
			MsgBox("日付Tag値を登録しました。DateInfoﾌﾟﾛﾊﾟﾃｨで確認してください。")
		End If
		
	End Sub
	
	Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
		
		AxTaskCal1.ClearDateTag()
		
		MsgBox("Tag値がｸﾘｱされました")
		
	End Sub
	
	''' <summary>
	''' Reads every DateInfo field for the date in txtDate and lists them in lstResult, one line per
	''' field.
	''' </summary>
	Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
		
		Dim vntDate As Object
		Dim dtmInfoDate As Date
		Dim blnOnDate As Boolean
		Dim blnHolyDay As Boolean
		Dim blnFurikae As Boolean
		Dim blnUserDate As Boolean
		Dim blnDisableDate As Boolean
		Dim intRokuyou As Short
		Dim vntTag As Object
		Dim vntTagHolyDay As Object
		Dim vntTagUserDate As Object
		Dim vntRokuyouName As Object
		
		
		
		If IsDate(txtDate.Text) = False Then
			
			MsgBox("日付'yyyy/mm/dd'を入力してください。")
			Exit Sub
			
		End If
		
		
		
		' CDate turns the checked text into a Date, and this value is passed to every get_DateInfo
		' call below.
		vntDate = CDate(txtDate.Text)
		
		lstResult.Items.Clear()
		
		' The header goes in before the first call, so on failure lstResult holds only the header
		' and a blank line.
		lstResult.Items.Add("---------- DateInfoﾌﾟﾛﾊﾟﾃｨ ----------")
		lstResult.Items.Add("")
		
		Try
			' Only this first read is guarded; once it succeeds, the remaining fields are read
			' without a Try, each through a new get_DateInfo call.
			dtmInfoDate = AxTaskCal1.get_DateInfo(vntDate).InfoDate
		Catch excpt As Exception
			If AxTaskCal1.CalError.Num = 0 Then
				MsgBox(excpt.Message)
			Else
				MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
			End If
			Exit Sub
		End Try
		
		vntTag = AxTaskCal1.get_DateInfo(vntDate).Tag
		blnOnDate = AxTaskCal1.get_DateInfo(vntDate).blnOnDate
		blnHolyDay = AxTaskCal1.get_DateInfo(vntDate).blnHolyDay
		
		vntTagHolyDay = AxTaskCal1.get_DateInfo(vntDate).TagHolyDay
		blnFurikae = AxTaskCal1.get_DateInfo(vntDate).blnFurikae
		blnUserDate = AxTaskCal1.get_DateInfo(vntDate).blnUserDate
		
		vntTagUserDate = AxTaskCal1.get_DateInfo(vntDate).TagUserDate
		blnDisableDate = AxTaskCal1.get_DateInfo(vntDate).blnDisableDate
		
		intRokuyou = AxTaskCal1.get_DateInfo(vntDate).intRokuyou
		vntRokuyouName = AxTaskCal1.get_DateInfo(vntDate).RokuyouName
		
		' Joining with & turns each Boolean into "True" or "False" and each Object into its string
		' form.
		lstResult.Items.Add("InfoDateDate ：" & dtmInfoDate)
		lstResult.Items.Add("Tag ：" & vntTag)
		lstResult.Items.Add("blnOnDate ：" & blnOnDate)
		lstResult.Items.Add("BlnHolyDay ：" & blnHolyDay)
		lstResult.Items.Add("TagHolyDay ：" & vntTagHolyDay)
		lstResult.Items.Add("BlnFurikae ：" & blnFurikae)
		lstResult.Items.Add("BlnUserDate ：" & blnUserDate)
		lstResult.Items.Add("TagUserDate ：" & vntTagUserDate)
		lstResult.Items.Add("blnDisableDate ：" & blnDisableDate)
		lstResult.Items.Add("IntRokuyou ：" & intRokuyou)
		lstResult.Items.Add("RokuyouName ：" & vntRokuyouName)
		
	End Sub
	
	Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
		
		AxTaskCal1.Reset()
		
		MsgBox("ﾘｾｯﾄされました")
		
	End Sub
	
	Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
		
		' All five boxes are required; the two dates must parse, but the overwrite and txtHV
		' values are only checked for being non-empty and are passed on as text.
		If IsDate(txtStartDate.Text) = False Or IsDate(txtEndDate.Text) = False Or txtFilePath.Text.Equals("") = True Or txtOverWrite.Text.Equals("") = True Or txtHV.Text.Equals("") = True Then
			MsgBox("期間、ファイル名等を指定してください")
			Exit Sub
		End If
		
		
		Try
			AxTaskCal1.CalExport(txtStartDate.Text, txtEndDate.Text, txtFilePath.Text, txtOverWrite.Text, txtHV.Text)
		Catch excpt As Exception
			If AxTaskCal1.CalError.Num = 0 Then
				MsgBox(excpt.Message)
			Else
				MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
			End If
			Exit Sub
		End Try
		
		MsgBox("出力されました")
		
	End Sub
	
	''' <summary>
	''' The calendar events below are connected through Handles but do nothing, so raising them has
	''' no effect on the form.
	''' </summary>
	Private Sub AxTaskCal1_AfterCalMove(ByVal sender As System.Object, ByVal e As AxTaskCalCC.__TaskCal_AfterCalMoveEvent) Handles AxTaskCal1.AfterCalMove
		
	End Sub
	
	Private Sub AxTaskCal1_AfterOffDate(ByVal sender As System.Object, ByVal e As AxTaskCalCC.__TaskCal_AfterOffDateEvent) Handles AxTaskCal1.AfterOffDate
		
	End Sub
	
	Private Sub AxTaskCal1_AfterOnDate(ByVal sender As System.Object, ByVal e As AxTaskCalCC.__TaskCal_AfterOnDateEvent) Handles AxTaskCal1.AfterOnDate
		
		
	End Sub
	
	Private Sub AxTaskCal1_BeforeCalMove(ByVal sender As System.Object, ByVal e As AxTaskCalCC.__TaskCal_BeforeCalMoveEvent) Handles AxTaskCal1.BeforeCalMove
		
	End Sub
	
	Private Sub AxTaskCal1_BeforeOffDate(ByVal sender As System.Object, ByVal e As AxTaskCalCC.__TaskCal_BeforeOffDateEvent) Handles AxTaskCal1.BeforeOffDate
		
	End Sub
	
	Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
		
		' The calendar is moved to the current month first so the five coloured days are on the
		' page shown.
		AxTaskCal1.MoveDirectCal(Date.Now.Year, Date.Now.Month)
		
		' The date text has no zero padding; in month 3 this builds year & "/3/10". Days 10 to 14
		' each get their own colour value.
		AxTaskCal1.SetDFColor(Date.Now.Year & "/" & Date.Now.Month & "/10", &HC0C0FF)
		AxTaskCal1.SetDFColor(Date.Now.Year & "/" & Date.Now.Month & "/11", &HC0E0FF)
		AxTaskCal1.SetDFColor(Date.Now.Year & "/" & Date.Now.Month & "/12", &HC0FFFF)
		AxTaskCal1.SetDFColor(Date.Now.Year & "/" & Date.Now.Month & "/13", &HFFC0C0)
		AxTaskCal1.SetDFColor(Date.Now.Year & "/" & Date.Now.Month & "/14", &HC0FFC0)
		
	End Sub
	
	Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
		
		
		AxTaskCal1.MoveDirectCal(Date.Now.Year, Date.Now.Month)
		
		' Resets exactly the five days that Button66 coloured.
		AxTaskCal1.ReSetDFColor(Date.Now.Year & "/" & Date.Now.Month & "/10")
		AxTaskCal1.ReSetDFColor(Date.Now.Year & "/" & Date.Now.Month & "/11")
		AxTaskCal1.ReSetDFColor(Date.Now.Year & "/" & Date.Now.Month & "/12")
		AxTaskCal1.ReSetDFColor(Date.Now.Year & "/" & Date.Now.Month & "/13")
		AxTaskCal1.ReSetDFColor(Date.Now.Year & "/" & Date.Now.Month & "/14")
		
	End Sub
	
	Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
		
		
		AxTaskCal1.MoveDirectCal(Date.Now.Year, Date.Now.Month)
		
		' Resets every colour set by SetDFColor, not only days 10 to 14.
		AxTaskCal1.ReSetAllDFColor()
		
	End Sub
	
	Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
		
		AxTaskCal1.MoveDirectCal(Date.Now.Year, Date.Now.Month)
		
		' SetDBColor uses days 15 to 19, apart from the 10 to 14 used by SetDFColor, so both kinds
		' of colouring can be seen together.
		AxTaskCal1.SetDBColor(Date.Now.Year & "/" & Date.Now.Month & "/15", &HC0C0FF)
		AxTaskCal1.SetDBColor(Date.Now.Year & "/" & Date.Now.Month & "/16", &HC0E0FF)
		AxTaskCal1.SetDBColor(Date.Now.Year & "/" & Date.Now.Month & "/17", &HC0FFFF)
		AxTaskCal1.SetDBColor(Date.Now.Year & "/" & Date.Now.Month & "/18", &HFFC0C0)
		AxTaskCal1.SetDBColor(Date.Now.Year & "/" & Date.Now.Month & "/19", &HC0FFC0)
		
	End Sub
	
	Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
		
		
		AxTaskCal1.MoveDirectCal(Date.Now.Year, Date.Now.Month)
		
		' Resets exactly the five days that Button69 coloured.
		AxTaskCal1.ReSetDBColor(Date.Now.Year & "/" & Date.Now.Month & "/15")
		AxTaskCal1.ReSetDBColor(Date.Now.Year & "/" & Date.Now.Month & "/16")
		AxTaskCal1.ReSetDBColor(Date.Now.Year & "/" & Date.Now.Month & "/17")
		AxTaskCal1.ReSetDBColor(Date.Now.Year & "/" & Date.Now.Month & "/18")
		AxTaskCal1.ReSetDBColor(Date.Now.Year & "/" & Date.Now.Month & "/19")
		
	End Sub
	
	Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
		
		
		AxTaskCal1.MoveDirectCal(Date.Now.Year, Date.Now.Month)
		
		' Resets every colour set by SetDBColor, not only days 15 to 19.
		AxTaskCal1.ReSetAllDBColor()
		
	End Sub
	
	Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
		
		Try
			' The property is set inside a Try because an assignment to the control can raise an
			' error just as a method call can.
			AxTaskCal1.UseHolyDay = 1
		Catch excpt As Exception
			If AxTaskCal1.CalError.Num = 0 Then
				MsgBox(excpt.Message)
			Else
				' When CalError holds a code, this handler shows the exception message and then
				' the code and description in a second box.
				MsgBox(excpt.Message)
				MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
			End If
			Exit Sub
		End Try
		
	End Sub
End Class
