''' <summary>
''' Checks three typed multiplication answers against fixed strings, marks each group with a tick or
''' cross image, and shows the continue button only when all three groups pass. Continuing counts
''' the task once through the shared ProceedFlag and TaskCount, then opens the map form. It also
''' clears every box, image and flag, so the hidden form starts blank when shown again.
''' </summary>
Public Class frmtask9


    Dim flagA, flagB, flagC As Boolean
    Private Sub cmdCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.Click
        ' StrComp needs an exact text match, so "07" or " 7" fails, and group A's values must also
        ' be in this order.
        If (StrComp(txta1.Text, "7") = 0 And StrComp(txta2.Text, "7") = 0 And StrComp(txta3.Text, "49") = 0) Then
            flagA = True
            imgCheck1.Visible = True
            imgWrong1.Visible = False
        Else
            flagA = False
            imgWrong1.Visible = True
            imgCheck1.Visible = False
        End If
        ' And binds tighter than Or, so 12 and 20 are accepted in either order: for example, 20,
        ' 12, 240 passes.
        If ((StrComp(txtb1.Text, "12") = 0 And StrComp(txtb2.Text, "20") = 0 Or StrComp(txtb1.Text, "20") = 0 And StrComp(txtb2.Text, "12") = 0) And StrComp(txtb3.Text, "240") = 0) Then
            flagB = True
            imgCheck2.Visible = True
            imgWrong2.Visible = False
        Else
            flagB = False
            imgWrong2.Visible = True
            imgCheck2.Visible = False
        End If
        If ((StrComp(txtc1.Text, "3") = 0 And StrComp(txtc2.Text, "6") = 0 Or StrComp(txtc1.Text, "6") = 0 And StrComp(txtc2.Text, "3") = 0) And StrComp(txtc3.Text, "18") = 0) Then
            flagC = True
            imgCheck3.Visible = True
            imgWrong3.Visible = False
        Else
            flagC = False
            imgWrong3.Visible = True
            imgCheck3.Visible = False
        End If
        ' Comparison binds before And, so this reads as flagA And flagB And (flagC = True).
        If flagA And flagB And flagC = True Then
            cmdContinue.Visible = True
        Else
            cmdContinue.Visible = False
        End If
    End Sub

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        ' ProceedFlag is left set here, so pressing continue again does not count the task a
        ' second time.
        If ProceedFlag = False Then
            TaskCount = TaskCount + 1
            ProceedFlag = True
        End If
        map.Show()
        calculator.Hide()
        map.cmdNext.Visible = True
        sound.PlaySoundFile("map.wav")
        flagA = False
        flagB = False
        flagC = False
        imgWrong1.Visible = False
        imgWrong2.Visible = False
        imgWrong3.Visible = False
        imgCheck1.Visible = False
        imgCheck2.Visible = False
        imgCheck3.Visible = False
        cmdContinue.Visible = False
        txta1.Text = ""
        txta2.Text = ""
        txta3.Text = ""
        txtb1.Text = ""
        txtb2.Text = ""
        txtb3.Text = ""
        txtc1.Text = ""
        txtc2.Text = ""
        txtc3.Text = ""
        Me.Hide()
    End Sub

    Private Sub cmdPegasus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPegasus.Click
        draw.Show()
    End Sub
End Class
