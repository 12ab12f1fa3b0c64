Imports System.Linq
Imports System.Reflection
Imports taskcalSample

''' <summary>
''' Does what a user does on Form1: clicks a button, answers the input boxes its handler opens and
''' closes its message boxes, clicks and points at the calendar control hosted in AxTaskCal1.
''' </summary>
Friend Module UserActions

    ''' <summary>Clicks the button, so that its Click handler runs.</summary>
    Sub Click(button As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(button, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Clicks the button and answers each input box its handler opens with the next answer and OK,
    ''' closing each message box; returns the input boxes' prompts.
    ''' </summary>
    Function ClickAnswering(button As Control, ParamArray answers As String()) As List(Of String)
        Dim pending As New Queue(Of String)(answers)
        Dim prompts As New List(Of String)
        Using timer As New Timer() With {.Interval = 20}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(o) Not TypeOf o Is Form1 AndAlso o.Visible).ToList()
                        Dim box = dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
                        If box Is Nothing Then
                            dialog.Close()
                        Else
                            prompts.Add(dialog.Controls.OfType(Of Label)().First().Text)
                            box.Text = pending.Dequeue()
                            CType(dialog.AcceptButton, Button).PerformClick()
                        End If
                    Next
                End Sub
            timer.Start()
            Click(button)
        End Using
        Return prompts
    End Function

    ''' <summary>The calendar control that AxTaskCal1 hosts.</summary>
    Function Hosted(form As Form1) As Control
        Return CType(form.AxTaskCal1.GetOcx(), Control)
    End Function

    ''' <summary>Presses the left mouse button on the cell of a date of the page on show.</summary>
    Sub PressDate(form As Form1, day As Date)
        Dim control = Hosted(form)
        Dim cell As Rectangle = CallByName(control, "CellBounds", CallType.Method, day)
        Mouse(control, "OnMouseDown", cell)
    End Sub

    ''' <summary>Rests the mouse on the cell of a date of the page on show.</summary>
    Sub PointAtDate(form As Form1, day As Date)
        Dim control = Hosted(form)
        Dim cell As Rectangle = CallByName(control, "CellBounds", CallType.Method, day)
        Mouse(control, "OnMouseMove", cell)
    End Sub

    Private Sub Mouse(control As Control, handler As String, cell As Rectangle)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, cell.X + cell.Width \ 2, cell.Y + cell.Height \ 2, 0)
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {e})
    End Sub

    ''' <summary>A point inside the cell of a date of the page on show.</summary>
    Function Inside(form As Form1, day As Date) As Point
        Dim cell As Rectangle = CallByName(Hosted(form), "CellBounds", CallType.Method, day)
        Return New Point(cell.X + 2, cell.Y + 2)
    End Function

    ''' <summary>What the hosted control draws.</summary>
    Function Drawn(form As Form1) As Bitmap
        Dim control = Hosted(form)
        Dim picture As New Bitmap(control.Width, control.Height)
        control.DrawToBitmap(picture, New Rectangle(0, 0, control.Width, control.Height))
        Return picture
    End Function

    ''' <summary>The colour, as ARGB, that the hosted control draws at a point.</summary>
    Function PixelAt(form As Form1, point As Point) As Integer
        Using picture = Drawn(form)
            Return picture.GetPixel(point.X, point.Y).ToArgb()
        End Using
    End Function

    ''' <summary>Whether the date's cell holds a pixel of the colour, e.g. of its text.</summary>
    Function CellShows(form As Form1, day As Date, colour As Color) As Boolean
        Return CellPixelsWhere(form, day, Function(argb) argb = colour.ToArgb()) > 0
    End Function

    ''' <summary>How many pixels inside the date's cell, within its border, have an ARGB colour that passes the test.</summary>
    Function CellPixelsWhere(form As Form1, day As Date, test As Func(Of Integer, Boolean)) As Integer
        Dim cell As Rectangle = CallByName(Hosted(form), "CellBounds", CallType.Method, day)
        Dim count = 0
        Using picture = Drawn(form)
            For x = cell.Left + 2 To cell.Right - 3
                For y = cell.Top + 2 To cell.Bottom - 3
                    If test(picture.GetPixel(x, y).ToArgb()) Then count += 1
                Next
            Next
        End Using
        Return count
    End Function

    ''' <summary>The last line of the result list.</summary>
    Function LastResult(form As Form1) As String
        Return CStr(form.lstResult.Items(form.lstResult.Items.Count - 1))
    End Function

End Module
