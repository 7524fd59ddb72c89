''' <summary>
''' Grades five answers on a quiz form and, once all are right, lets the player move on. The submit
''' button's caption doubles as the form's state. While it reads "Submit Answers", a click grades
''' each answer and shows a tick or a cross. Only when all five pass does the caption change, so the
''' next click takes the continue path. That path raises TaskCount, shows boss12, hides calculator,
''' reveals map.cmdNext, then clears everything and hides this form.
''' </summary>
Public Class frmBoss1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slots 1 to 5 hold each answer's result; slot 0 is never used, and every grading pass
    ''' overwrites all five.
    ''' </summary>
    Dim flag(5) As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub cmdSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubmit.Click
        If cmdSubmit.Text = "Submit Answers" Then
            If cmb1.SelectedItem = "House length" Then
                flag(1) = True
                imgCheck1.Visible = True
                imgWrong1.Visible = False
            Else
                flag(1) = False
                imgCheck1.Visible = False
                imgWrong1.Visible = True
            End If
            If cmb2.SelectedItem = "m" Then
                flag(2) = True
                imgCheck2.Visible = True
                imgWrong2.Visible = False
            Else
                flag(2) = False
                imgCheck2.Visible = False
                imgWrong2.Visible = True
            End If
            ' Text answers must match exactly, so "8 " or "08" is marked wrong.
            If txt3.Text = "8" Then
                flag(3) = True
                imgCheck3.Visible = True
                imgWrong3.Visible = False
            Else
                flag(3) = False
                imgCheck3.Visible = False
                imgWrong3.Visible = True
            End If
            If txt4.Text = "172" Then
                flag(4) = True
                imgCheck4.Visible = True
                imgWrong4.Visible = False
            Else
                flag(4) = False
                imgCheck4.Visible = False
                imgWrong4.Visible = True
            End If
            If txt5.Text = "24" Then
                flag(5) = True
                imgCheck5.Visible = True
                imgWrong5.Visible = False
            Else
                flag(5) = False
                imgCheck5.Visible = False
                imgWrong5.Visible = True
            End If
            ' If any slot is false, the caption stays put, so the player can correct answers and
            ' submit again.
            If flag(1) = True And flag(2) = True And flag(3) = True And flag(4) = True And flag(5) = True Then
                cmdSubmit.Text = "Continue Adventure!"
            End If
        ElseIf cmdSubmit.Text = "Continue Adventure!" Then
            ' ProceedFlag keeps TaskCount from rising again when this form is completed a second
            ' time.
            If ProceedFlag = False Then
                TaskCount = TaskCount + 1
                ProceedFlag = True
            End If
            boss12.Show()
            calculator.Hide()
            map.cmdNext.Visible = True
            ' Flags, marks, inputs and caption are reset so the next Show of this form starts
            ' blank.
            flag(1) = False
            flag(2) = False
            flag(3) = False
            flag(4) = False
            flag(5) = False
            imgWrong1.Visible = False
            imgWrong2.Visible = False
            imgWrong3.Visible = False
            imgWrong4.Visible = False
            imgWrong5.Visible = False
            imgCheck1.Visible = False
            imgCheck2.Visible = False
            imgCheck3.Visible = False
            imgCheck4.Visible = False
            imgCheck5.Visible = False
            cmdSubmit.Text = "Submit Answers"

            ' An index of -1 clears the combo box selection.
            cmb1.SelectedIndex = -1
            cmb2.SelectedIndex = -1
            txt3.Text = ""
            txt4.Text = ""
            txt5.Text = ""

            Me.Hide()
        End If
    End Sub

    Private Sub cmdPegasus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPegasus.Click

        draw.Show()

    End Sub
End Class
