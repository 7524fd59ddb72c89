''' <summary>
''' Runs a three-question check: each answer box is compared with a fixed string, its tick or cross
''' image is shown, and the continue button appears only when all three match. Continuing counts the
''' task once through the shared ProceedFlag and TaskCount, returns to the map form, then clears
''' this form before hiding it.
''' </summary>
Public Class frmtask7
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each flag records whether its answer passed at the last check.
    ''' </summary>
    Dim flagA, flagB, flagC As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub cmdCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.Click
        ' The comparison is exact text, so " 18" or "18.0" is marked wrong.
        If txtanswera.Text = "18" Then
            flagA = True
            imgCheck1.Visible = True
            imgWrong1.Visible = False
        Else
            flagA = False
            imgWrong1.Visible = True
            imgCheck1.Visible = False
        End If
        If txtanswerb.Text = "12" Then
            flagB = True
            imgcheck2.Visible = True
            imgwrong2.Visible = False
        Else
            flagB = False
            imgwrong2.Visible = True
            imgcheck2.Visible = False
        End If
        If txtanswerc.Text = "16" Then
            flagC = True
            imgcheck3.Visible = True
            imgwrong3.Visible = False
        Else
            flagC = False
            imgwrong3.Visible = True
            imgcheck3.Visible = False
        End If
        If flagA = True And flagB = True And flagC = True Then
            cmdContinue.Visible = True
        Else
            cmdContinue.Visible = False
        End If

    End Sub

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        ' While ProceedFlag stays True, repeated continues never add to TaskCount again.
        If ProceedFlag = False Then
            TaskCount = TaskCount + 1
            ProceedFlag = True
        End If
        map.Show()
        calculator.Hide()
        map.cmdNext.Visible = True
        sound.PlaySoundFile("map.wav")
        ' Clearing images, text and flags lets the next visit start blank, with continue hidden
        ' until a new passing check.
        imgCheck1.Visible = False
        imgcheck2.Visible = False
        imgcheck3.Visible = False
        imgWrong1.Visible = False
        imgwrong2.Visible = False
        imgwrong3.Visible = False
        txtanswera.Text = ""
        txtanswerb.Text = ""
        txtanswerc.Text = ""
        cmdContinue.Visible = False
        flagA = False
        flagB = False
        flagC = False
        Me.Hide()
    End Sub

    Private Sub cmdPegasus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPegasus.Click
        draw.Show()
    End Sub
End Class
