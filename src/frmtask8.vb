''' <summary>
''' A three-question quiz form in which each drop-down must hold one fixed area unit name; checking
''' shows a tick or cross per answer and reveals the continue button only when all three match.
''' Continuing shows map and hides calculator, then wipes the answers, marks and flags before
''' hiding, so the quiz reopens unanswered.
''' </summary>
Public Class frmtask8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One flag per drop-down, set only by the check handler.
    ''' </summary>
    Private flagA As Boolean
    Private flagB As Boolean
    Private flagC As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmdCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.Click
        ' With no selection, SelectedItem is Nothing, which fails the comparison and is marked
        ' wrong.
        If cmbA.SelectedItem = "Square centimetre" Then
            flagA = True
            imgCheck1.Visible = True
            imgWrong1.Visible = False
        Else
            flagA = False
            imgWrong1.Visible = True
            imgCheck1.Visible = False
        End If
        If cmbB.SelectedItem = "Square metre" Then
            flagB = True
            imgCheck2.Visible = True
            imgWrong2.Visible = False
        Else
            flagB = False
            imgWrong2.Visible = True
            imgCheck2.Visible = False
        End If
        If cmbC.SelectedItem = "Square kilometre" Then ' correct answer
            flagC = True
            imgCheck3.Visible = True
            imgWrong3.Visible = False
        Else
            flagC = False
            imgWrong3.Visible = True
            imgCheck3.Visible = False
        End If
        If flagA And flagB And flagC Then
            cmdContinue.Visible = True
        Else
            cmdContinue.Visible = False
        End If
    End Sub

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        ' TaskCount rises only while ProceedFlag is false, and setting ProceedFlag right after
        ' stops later continues from counting again.
        If ProceedFlag = False Then TaskCount = TaskCount + 1
        ProceedFlag = True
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
        ' An index of -1 clears the shown choice.
        cmbA.SelectedIndex = -1
        cmbB.SelectedIndex = -1
        cmbC.SelectedIndex = -1
        Me.Hide()
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub cmdPegasus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPegasus.Click
        draw.Show()
    End Sub
End Class
