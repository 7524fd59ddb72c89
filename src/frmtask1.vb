' Grades three dropdown answers, marking each with a tick or cross; Continue appears only when all
' three match, then counts the task, shows the map and clears this form for reuse.
Option Strict Off
Option Explicit On
Public Class frmtask1

	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	Dim flagA, flagB, flagC As Boolean

	Private Sub cmdCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.Click
		' An empty selection is Nothing, which fails this late-bound comparison and shows the
		' cross.
		If cmbA.SelectedItem = "Fingertip width" Then
			flagA = True
			imgCheck1.Visible = True
			imgWrong1.Visible = False
		Else
			flagA = False
			imgWrong1.Visible = True
			imgCheck1.Visible = False
		End If

		If cmbB.SelectedItem = "House length" Then
			flagB = True
			imgCheck2.Visible = True
			imgWrong2.Visible = False
		Else
			flagB = False
			imgWrong2.Visible = True
			imgCheck2.Visible = False
		End If

		If cmbC.SelectedItem = "Footprints" Then
			flagC = True
			imgCheck3.Visible = True
			imgWrong3.Visible = False
		Else
			flagC = False
			imgWrong3.Visible = True
			imgCheck3.Visible = False
		End If

		' Rechecking after any wrong answer hides Continue again.
		If flagA = True And flagB = True And flagC = True Then
			cmdContinue.Visible = True
		Else
			cmdContinue.Visible = False
		End If
	End Sub

	Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
		' ProceedFlag is shared and not cleared here, so TaskCount rises at most once while it
		' stays True.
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

		' An index of -1 clears each choice so the form reopens blank.
		cmbA.SelectedIndex = -1
		cmbB.SelectedIndex = -1
		cmbC.SelectedIndex = -1

		Me.Hide()

	End Sub

	Private Sub cmdPegasus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPegasus.Click
		draw.Show()
	End Sub

End Class
