''' <summary>
''' Checks three typed answers against fixed strings, marks each with a tick or cross image, and
''' shows the continue button only when all three match. Continuing shows hadesprep and hides this
''' form.
''' </summary>
Public Class frmGate

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Each flag holds the result of the latest check for one answer.
    ''' </summary>
    Dim flaga, flagb, flagc As Boolean

    Private Sub cmdCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.Click
        ' The text must match exactly, so " 100" or "100.0" counts as wrong.
        If txtanswera.Text = "100" Then
            flaga = True
            imgCheck1.Visible = True
            imgWrong1.Visible = False
        Else
            flaga = False
            imgWrong1.Visible = True
            imgCheck1.Visible = False
        End If
        If txtanswerb.Text = "40" Then
            flagb = True
            imgcheck2.Visible = True
            imgwrong2.Visible = False
        Else
            flagb = False
            imgwrong2.Visible = True
            imgcheck2.Visible = False
        End If
        If txtanswerc.Text = "1221" Then
            flagc = True
            imgcheck3.Visible = True
            imgwrong3.Visible = False
        Else
            flagc = False
            imgwrong3.Visible = True
            imgcheck3.Visible = False
        End If
        ' The comparison binds before And, so this equals flagc, and the whole test is true only
        ' when all three flags are true.
        If flaga And flagb And flagc = True Then
            cmdContinue.Visible = True
        Else
            cmdContinue.Visible = False
        End If

    End Sub

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        hadesprep.Show()
        ' Hiding rather than closing keeps this form and its flags alive.
        Me.Hide()
    End Sub

    Private Sub frmGate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
