Public Class frmcalculator

    ''' <summary>
    ''' The running result, the operation waiting for its second number, and whether the next
    ''' digit starts a new number.
    ''' </summary>
    Dim total As Double
    Dim pending As String = ""
    Dim fresh As Boolean = True

    Private Sub Digit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd0.Click, cmd1.Click, cmd2.Click, cmd3.Click, cmd4.Click, cmd5.Click, cmd6.Click, cmd7.Click, cmd8.Click, cmd9.Click, cmdPoint.Click
        If fresh Then
            txtDisplay.Text = ""
            fresh = False
        End If
        If sender Is cmdPoint And txtDisplay.Text.Contains(".") Then Exit Sub
        txtDisplay.Text = txtDisplay.Text & sender.Text
    End Sub

    Private Sub Operation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click, cmdSubtract.Click, cmdMultiply.Click, cmdDivide.Click, cmdEquals.Click
        ' Operations chain left to right, as on a pocket calculator: each one first finishes the
        ' one pending, so 2 + 3 x 4 = gives 20.
        If pending = "" Then
            If sender Is cmdEquals Then Exit Sub
            total = Val(txtDisplay.Text)
        ElseIf Not fresh Then
            Select Case pending
                Case "+" : total = total + Val(txtDisplay.Text)
                Case "-" : total = total - Val(txtDisplay.Text)
                Case "x" : total = total * Val(txtDisplay.Text)
                Case "/" : total = total / Val(txtDisplay.Text)
            End Select
            ' Str and Val both use the point, whatever the culture.
            txtDisplay.Text = Trim(Str(total))
        End If
        pending = IIf(sender Is cmdEquals, "", sender.Text)
        fresh = True
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        total = 0
        pending = ""
        fresh = True
        txtDisplay.Text = "0"
    End Sub

End Class
