''' <summary>
''' Checks three typed answers against fixed strings and marks each with a check or cross image. The
''' submit button's caption holds the form's state: once all three match, it switches to continuing.
''' The next click counts the task, opens boss2second, hides calculator, shows the map's next
''' button, and resets the form before hiding it.
''' </summary>
Public Class frmBoss2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#Region " Form Declarations "

    ''' <summary>
    ''' Only indices 1 to 3 are used, one per answer box.
    ''' </summary>
    Dim flag(3) As Boolean 'Used to check for a true or false answer
#End Region

#End Region


    Private Sub cmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        If cmdSubmit.Text = "Submit Answers" Then
            ' Exact text match, so " 22" or "22.0" is marked wrong.
            If ans1.Text = "22" Then
                flag(1) = True
                imgCheck1.Visible = True
                imgWrong1.Visible = False
            Else
                flag(1) = False
                imgCheck1.Visible = False
                imgWrong1.Visible = True

            End If

            If ans2.Text = "140" Then
                flag(2) = True
                imgCheck2.Visible = True
                imgWrong2.Visible = False
            Else
                flag(2) = False
                imgCheck2.Visible = False
                imgWrong2.Visible = True
            End If

            If ans3.Text = "4" Then
                flag(3) = True
                imgCheck3.Visible = True
                imgWrong3.Visible = False
            Else
                flag(3) = False
                imgCheck3.Visible = False
                imgWrong3.Visible = True
            End If

            ' Marks are redrawn on each submit, but the caption changes only when all three flags
            ' are set in this pass.
            If flag(1) = True And flag(2) = True And flag(3) = True Then
                cmdSubmit.Text = "Continue Adventure!"
            End If
        ElseIf cmdSubmit.Text = "Continue Adventure!" Then
            ' ProceedFlag keeps TaskCount from rising again on later visits.
            If Not ProceedFlag Then
                TaskCount = TaskCount + 1
                ProceedFlag = True
            End If

            boss2second.Show()
            calculator.Hide()
            map.cmdNext.Visible = True

            ' Cleared so the form reopens blank, ready for submission.
            flag(1) = False
            flag(2) = False
            flag(3) = False
            imgWrong1.Visible = False
            imgWrong2.Visible = False
            imgWrong3.Visible = False
            imgCheck1.Visible = False
            imgCheck2.Visible = False
            imgCheck3.Visible = False
            cmdSubmit.Text = "Submit Answers"
            ans1.Text = ""
            ans2.Text = ""
            ans3.Text = ""
            Me.Hide()
        End If
    End Sub

    Private Sub cmdPegasus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPegasus.Click
        draw.Show()
    End Sub

End Class
