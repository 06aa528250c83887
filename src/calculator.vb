Public Class calculator
    'The result so far, the operator that waits for its second number, and whether the next
    'digit starts a new number. Operations apply in the order they are entered.
    Private Total As Double
    Private Pending As String = ""
    Private StartNew As Boolean = True

    Private Sub Digit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button0.Click, Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, ButtonPoint.Click
        Dim key As String = CType(sender, Button).Text
        If StartNew Then
            Display.Text = "0"
            StartNew = False
        End If
        If key = "." And Display.Text.Contains(".") Then Exit Sub
        If Display.Text = "0" And key <> "." Then
            Display.Text = key
        Else
            Display.Text = Display.Text & key
        End If
    End Sub

    Private Sub Operator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click, ButtonSubtract.Click, ButtonMultiply.Click, ButtonDivide.Click, ButtonEquals.Click
        ' A second operator in a row only replaces the pending one.
        If Not StartNew Then
            Dim value As Double = Val(Display.Text)
            Select Case Pending
                Case "+" : Total = Total + value
                Case "-" : Total = Total - value
                Case "*" : Total = Total * value
                Case "/" : Total = Total / value
                Case Else : Total = value
            End Select
            Display.Text = Trim(Str(Total))
            StartNew = True
        End If
        Pending = CType(sender, Button).Text
        If Pending = "=" Then Pending = ""
    End Sub

    Private Sub ButtonClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear.Click
        Total = 0
        Pending = ""
        StartNew = True
        Display.Text = "0"
    End Sub
End Class
