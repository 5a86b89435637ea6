Public Class Calculator

    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    ' The running result, the operator waiting for its second number, and whether the next digit
    ' starts a new number.
    Dim acc As Double
    Dim op As String = ""
    Dim fresh As Boolean = True

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Digit_Click(sender As Object, e As EventArgs) Handles Button0.Click, Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, DotBtn.Click
        Dim t As String = If(fresh, "0", DisplayTxt.Text)
        fresh = False
        If sender.Text = "." Then
            If Not t.Contains(".") Then t &= "."
        ElseIf t = "0" Then
            t = sender.Text
        Else
            t &= sender.Text
        End If
        DisplayTxt.Text = t
    End Sub

    ''' <summary>
    ''' Applies the waiting operator to the number on display, then waits with the one pressed;
    ''' "=" waits with nothing, so the next number starts afresh.
    ''' </summary>
    Private Sub Operator_Click(sender As Object, e As EventArgs) Handles AddBtn.Click, SubBtn.Click, MulBtn.Click, DivBtn.Click, EqBtn.Click
        If Not fresh Then
            Dim x As Double = Val(DisplayTxt.Text)
            Select Case op
                Case "+" : acc += x
                Case "−" : acc -= x
                Case "×" : acc *= x
                Case "÷" : acc /= x
                Case Else : acc = x
            End Select
            DisplayTxt.Text = acc.ToString(Globalization.CultureInfo.InvariantCulture)
        End If
        op = sender.Text
        fresh = True
    End Sub

    Private Sub ClearBtn_Click(sender As Object, e As EventArgs) Handles ClearBtn.Click
        acc = 0
        op = ""
        fresh = True
        DisplayTxt.Text = "0"
    End Sub

    ''' <summary>
    ''' Typed keys press the matching button; Enter is "=" and Escape closes (AcceptButton and
    ''' CancelButton).
    ''' </summary>
    Private Sub Calculator_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        Dim i As Integer = "0123456789.+-*/=C".IndexOf(Char.ToUpper(e.KeyChar))
        If i < 0 Then Exit Sub
        Dim keys() As Button = {Button0, Button1, Button2, Button3, Button4, Button5, Button6, Button7, Button8, Button9, DotBtn, AddBtn, SubBtn, MulBtn, DivBtn, EqBtn, ClearBtn}
        keys(i).PerformClick()
        e.Handled = True
    End Sub
End Class
