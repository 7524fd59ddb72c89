''' <summary>
''' An introduction station with no questions: Continue counts it once, returns to the map with Next
''' shown and hides the calculator, while Pegasus opens the drawing pad.
''' </summary>
Public Class frmtaskintro

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        ' Station 0 counts as done once, like every task after it.
        If ProceedFlag = False Then
            TaskCount = TaskCount + 1
            ProceedFlag = True
        End If
        map.Show()
        calculator.Hide()
        map.cmdNext.Visible = True
        sound.PlaySoundFile("map.wav")
        Me.Hide()
    End Sub

    Private Sub cmdPegasus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPegasus.Click
        draw.Show()
    End Sub

End Class
