' Demo button handlers that call methods and set properties on the calendar control AxTaskCal1 and
' report results in lstResult. The three function demos share one flow: check the input with
' IsNumeric, convert it to Short, then call the control inside Try. On any exception they show the
' control's CalError number and description if its Num is nonzero, otherwise the exception
' message, and leave before touching the list. On success they clear lstResult and write a header
' and a result line. The other two handlers set the tag display settings or call MoveFirstCal.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        '----------------------------------------------------------------------------
        ' UruDoshi関数のデモ
        '----------------------------------------------------------------------------
        Dim Y As Object
        Dim TestResult As Boolean
        Y = InputBox("閏年を判定する年(西暦4桁)を入力してください", _
                     "UruDoshi関数", _
                     "")
        ' IsNumeric accepts text such as "2024.6", which CShort rounds to 2024. It also accepts
        ' values beyond the Short range (-32768 to 32767), which make CShort throw inside the Try
        ' block.
        If IsNumeric(Y) Then
            Try
                TestResult = AxTaskCal1.UruDoshi(CShort(Y))
            Catch ex As Exception
                ' Num is tested as a Boolean, so any nonzero code selects the control's own
                ' message. Zero falls back to the exception text, for example a CShort overflow.
                If AxTaskCal1.CalError.Num Then
                    MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
                Else
                    MsgBox(ex.Message)
                End If
                Exit Sub
            End Try
            '結果表示
            lstResult.Items.Clear()
            lstResult.Items.Add("---------- UruDoshi関数 ----------")
            lstResult.Items.Add("")
            ' A True result is reported as a leap year and False as not a leap year, echoing the
            ' raw input text rather than the converted Short.
            If TestResult Then
                lstResult.Items.Add(Y & " 年は閏年です")
            Else
                lstResult.Items.Add(Y & " 年は閏年ではありません")
            End If
        Else
            MsgBox("西暦で年4桁と月を入力してください。")
        End If
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        '----------------------------------------------------------------------------
        ' MLastDate関数のデモ
        '----------------------------------------------------------------------------
        Dim Y As Object
        Dim M As Object
        Dim LastDate As Date
        Y = InputBox("月末日を求める年を入力して下さい。", _
                     "MLastDate関数", _
                     "")
        ' The month prompt always appears, even when the year prompt was cancelled. The empty year
        ' is rejected only afterwards by the IsNumeric check.
        M = InputBox("月末日を求める月を入力して下さい。", _
                     "MLastDate関数", _
                     "")
        ' And evaluates both tests; either one failing shows the same message.
        If IsNumeric(Y) And IsNumeric(M) Then
            Try
                LastDate = AxTaskCal1.MLastDate(CShort(Y), _
                                                CShort(M))
            Catch ex As Exception
                If AxTaskCal1.CalError.Num Then
                    MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
                Else
                    MsgBox(ex.Message)
                End If
                Exit Sub
            End Try
            '結果表示
            lstResult.Items.Clear()
            lstResult.Items.Add("-------- MLastDate関数 ------------")

            ' LastDate is joined as text, so it appears in the current culture's date format.
            lstResult.Items.Add(Y & "/" & M & " の月末日は '" & LastDate & "' です")
        Else
            MsgBox("西暦で年4桁と月を入力してください。")
        End If
    End Sub

    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        '----------------------------------------------------------------------------
        ' WhNumWday関数のデモ
        '----------------------------------------------------------------------------
        Dim WhichDay As Object
        Dim CalcDate As Date
        '年月何週曜日が入力されているか確認
        If IsNumeric(txtYear.Text) And _
           IsNumeric(txtMonth.Text) And _
           IsNumeric(txtNumber.Text) And _
           IsNumeric(txtWeek.Text) Then
            Try
                CalcDate = AxTaskCal1.WhNumWday(CShort(txtYear.Text), _
                                                CShort(txtMonth.Text), _
                                                CShort(txtNumber.Text), _
                                                CShort(txtWeek.Text))
            Catch ex As Exception
                If AxTaskCal1.CalError.Num Then
                    MsgBox("(" & AxTaskCal1.CalError.Num & ")" & AxTaskCal1.CalError.Description)
                Else
                    MsgBox(ex.Message)
                End If
                Exit Sub
            End Try
            ' The match is on the raw text. Numeric text other than exactly "1" to "7", such as
            ' "01" or "8", matches no case, so WhichDay stays Nothing and prints as an empty
            ' string.
            Select Case txtWeek.Text
                Case "1"
                    WhichDay = "日曜日"
                Case "2"
                    WhichDay = "月曜日"
                Case "3"
                    WhichDay = "火曜日"
                Case "4"
                    WhichDay = "水曜日"
                Case "5"
                    WhichDay = "木曜日"
                Case "6"
                    WhichDay = "金曜日"
                Case "7"
                    WhichDay = "土曜日"
            End Select
            lstResult.Items.Clear()
            lstResult.Items.Add("---------- WhNumWday関数 ----------")
            lstResult.Items.Add("")
            lstResult.Items.Add(txtYear.Text & "/" & _
                                txtMonth.Text & "の第" & _
                                txtNumber.Text & "週目の" & _
                                WhichDay & _
                                "は" & _
                                CalcDate & _
                                "です")
        Else
            MsgBox("年、月、何週、曜日を全て数値で入力してください")
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        '日付Tag値の表示
        Dim ReqDispTag As Object
        Dim ReqDispTagLen As Object
        ReqDispTag = InputBox("日付Tag値の表示( 0-表示しない , 1-表示する)" & vbCrLf & _
                              "現在の値は ( " & AxTaskCal1.DispTag & " )です")
        ' InputBox returns "" on Cancel as well as on empty input, which IsNumeric rejects like
        ' any other non-numeric text, so the control is left unchanged.
        If Not IsNumeric(ReqDispTag) Then
            '入力されていない
            Exit Sub
        End If
        ' The string from InputBox is compared numerically, so "1" or "1.0" both count as 1. Any
        ' other numeric value, such as 0 or 2, skips the length prompt.
        If ReqDispTag = 1 Then
            '表示する
            ReqDispTagLen = InputBox("何文字表示しますか？")
            If Not IsNumeric(ReqDispTagLen) Then
                '入力されていない(1-表示する でも 何文字 を入力していない場合)
                Exit Sub
            End If
        End If
        '新しい設定をコントロールへ適用
        AxTaskCal1.DispTag = ReqDispTag
        ' DispTagLen is only written when the tag is turned on, so the earlier length check has
        ' already guaranteed ReqDispTagLen is numeric.
        If ReqDispTag = 1 Then AxTaskCal1.DispTagLen = ReqDispTagLen
    End Sub

    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        '先頭のスケジュールへ移動
        AxTaskCal1.MoveFirstCal()
    End Sub
End Class
