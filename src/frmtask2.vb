''' <summary>
''' Checks the three drop-down answers against fixed unit strings, shows a tick or a cross for each,
''' and reveals the continue button only when all three match. The three flags record the last check
''' and are the only state the two click handlers share. Continuing counts the task once, moves to
''' the map and resets the form to blank.
''' </summary>
Public Class frmtask2

    Dim flagA, flagB, flagC As Boolean

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub cmdCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.Click
        ' validate answer from drop down boxes


        If cmbA.SelectedItem = "m" Then
            flagA = True
            imgCheck1.Visible = True
            imgWrong1.Visible = False
        Else
            flagA = False
            imgWrong1.Visible = True
            imgCheck1.Visible = False
        End If

        If cmbB.SelectedItem = "cm" Then
            flagB = True
            imgCheck2.Visible = True
            imgWrong2.Visible = False
        Else
            flagB = False
            imgWrong2.Visible = True
            imgCheck2.Visible = False
        End If

        If cmbC.SelectedItem = "m" Then
            flagC = True
            imgCheck3.Visible = True
            imgWrong3.Visible = False
        Else
            flagC = False
            imgWrong3.Visible = True
            imgCheck3.Visible = False
        End If

        ' all true, show continue button

        If flagA And flagB And flagC Then
            cmdContinue.Visible = True
        Else
            cmdContinue.Visible = False

        End If


    End Sub

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        ' enable task count once
        If ProceedFlag = False Then
            TaskCount = TaskCount + 1
            ProceedFlag = True
        End If

        ' show map
        map.Show()
        calculator.Hide()

        ' enable next 
        map.cmdNext.Visible = True

        ' play sound
        sound.PlaySoundFile("map.wav")

        ' reset
        flagA = False
        ' Reset so the form reopens unanswered; SelectedIndex -1 clears each drop-down.
        flagB = False
        flagC = False
        imgWrong1.Visible = False
        imgWrong2.Visible = False
        imgWrong3.Visible = False
        imgCheck1.Visible = False
        imgCheck2.Visible = False
        imgCheck3.Visible = False
        cmdContinue.Visible = False
        cmbA.SelectedIndex = -1
        cmbB.SelectedIndex = -1
        cmbC.SelectedIndex = -1


        ' disable this form
        Me.Hide()
    End Sub

    Private Sub cmdPegasus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPegasus.Click
        ' Opens draw without hiding this form.
        draw.Show()

    End Sub
End Class
