' Shows a map of fourteen stations and flies a hero picture between neighbouring ones, uncovering
' the path as new stations open. Next and Previous work out a per-tick step toward the neighbour,
' change Task at once, and start one of two timers. Each tick adds the step until the picture
' lands on the station for the new Task. Next, Previous and Attempt all do nothing while either
' timer runs, so only one flight happens at a time. Attempt opens the screen for the current Task,
' and Task, TaskCount and ProceedFlag are read and changed here.
Option Strict Off
Option Explicit On
Public Class frmMap
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Pixel positions of the stations, indexed by Task, with index 0 as the start and 13 as the
    ''' last.
    ''' </summary>
    Dim locationX(13) As Integer
    Dim locationY(13) As Integer
    ''' <summary>
    ''' Per-tick step set by Next or Previous and read by both timers. It is one thirty-second of
    ''' the gap between two stations, so every flight takes 32 ticks.
    ''' </summary>
    Dim rise, run As Double
    Private Sub frmMap_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every gap between neighbouring entries is a multiple of 32 pixels, so the derived steps
        ' are whole numbers and the picture lands exactly on each station.
        locationX(0) = 16
        locationY(0) = 88
        locationX(1) = 272
        locationY(1) = 56
        locationX(2) = 528
        locationY(2) = 88
        locationX(3) = 752
        locationY(3) = 24
        locationX(4) = 880
        locationY(4) = 248
        locationX(5) = 560
        locationY(5) = 184
        locationX(6) = 304
        locationY(6) = 184
        locationX(7) = 112
        locationY(7) = 344
        locationX(8) = 48
        locationY(8) = 600
        locationX(9) = 272
        locationY(9) = 632
        locationX(10) = 496
        locationY(10) = 440
        locationX(11) = 752
        locationY(11) = 344
        locationX(12) = 912
        locationY(12) = 408
        locationX(13) = 720
        locationY(13) = 664
    End Sub
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ' Task < 13 keeps Task + 1 inside the arrays, and Task < TaskCount stops the hero from
        ' passing the newest opened station.
        If Task < TaskCount And Task < 13 And tmrFly.Enabled = False And tmrFly1.Enabled = False Then
            ' From station 0 (16,88) to station 1 (272,56), rise is -32/32 = -1 and run is 256/32
            ' = 8, so after 32 ticks the picture sits at (272,56).
            rise = (locationY(Task + 1) - locationY(Task)) / 32
            run = (locationX(Task + 1) - locationX(Task)) / 32
            ' Task changes before the flight starts, so the tick handlers compare against the
            ' destination and Attempt already targets it.
            Task = Task + 1
            ' Only the first flight onto the newest station draws back its cover. A stretch already
            ' uncovered is flown on tmrFly1, which leaves the labels alone.
            If Task = TaskCount And ProceedFlag Then
                ' Clearing the flag lets tmrFly_Tick move the cover during this flight. Later
                ' passes over the same stretch find it False and use tmrFly1.
                ProceedFlag = False
                tmrFly.Enabled = True
            Else
                tmrFly1.Enabled = True
            End If
            ' The picture depends on the destination. Stations below 4 and from 8 up use imgHerc1
            ' at its own size, and stations 4 to 7 use imgHerc2 centred in a fixed 96 by 176 box.
            If Task < 4 Then
                imgHerc.Image = imgHerc1.Image
                imgHerc.SizeMode = PictureBoxSizeMode.AutoSize

            ElseIf Task >= 4 And Task < 8 Then
                imgHerc.Image = imgHerc2.Image
                imgHerc.SizeMode = PictureBoxSizeMode.CenterImage
                imgHerc.Width = 96
                imgHerc.Height = 176
            ElseIf Task >= 8 Then
                imgHerc.Image = imgHerc1.Image
                imgHerc.SizeMode = PictureBoxSizeMode.AutoSize
            End If
            If Task > 0 Then cmdPrevious.Visible = True
            ' Next hides at the newest station, and Previous shows it again.
            If Task = TaskCount Then
                cmdNext.Visible = False
            End If
        End If
    End Sub
    Private Sub cmdPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrevious.Click
        If Task > 0 And tmrFly1.Enabled = False And tmrFly.Enabled = False Then
            ' Same step rule as Next, pointing back toward the lower station. Previous always
            ' flies on tmrFly1, so the covers never move backward.
            rise = (locationY(Task - 1) - locationY(Task)) / 32
            run = (locationX(Task - 1) - locationX(Task)) / 32
            Task = Task - 1
            tmrFly1.Enabled = True
            If Task = 0 Then
                cmdPrevious.Visible = False
            End If
            If Task < TaskCount Then
                cmdNext.Visible = True
            End If
            ' Moving back uses imgHerc2 for destinations below 4 and from 7 up, and imgHerc1 for 4
            ' to 6.
            If Task < 4 Then
                imgHerc.Image = imgHerc2.Image
                imgHerc.SizeMode = PictureBoxSizeMode.CenterImage
                imgHerc.Width = 96
                imgHerc.Height = 176
            ElseIf Task >= 4 And Task < 7 Then
                imgHerc.Image = imgHerc1.Image
                imgHerc.SizeMode = PictureBoxSizeMode.AutoSize
            ElseIf Task >= 7 Then
                imgHerc.Image = imgHerc2.Image
                imgHerc.SizeMode = PictureBoxSizeMode.CenterImage
                imgHerc.Width = 96
                imgHerc.Height = 176

            End If
        End If
    End Sub
    Private Sub cmdAttempt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAttempt.Click
        If tmrFly.Enabled = False And tmrFly1.Enabled = False Then
            sound.PlaySoundFile("blank.wav")
            ' Each station opens its own form and hides the map. Stations 0 to 11 also show the
            ' calculator, 12 opens gate without it, and 13 does nothing.
            If Task = 0 Then
                taskintro.Show()
                Me.Hide()
                calculator.Show()


            ElseIf Task = 1 Then
                task1.Show()
                Me.Hide()
                calculator.Show()

            ElseIf Task = 2 Then
                task2.Show()
                Me.Hide()
                calculator.Show()
            ElseIf Task = 3 Then
                task3.Show()
                Me.Hide()
                calculator.Show()
            ElseIf Task = 4 Then
                boss1.Show()
                Me.Hide()
                calculator.Show()
            ElseIf Task = 5 Then
                task4.Show()
                Me.Hide()
                calculator.Show()
            ElseIf Task = 6 Then
                task5.Show()
                Me.Hide()
                calculator.Show()
            ElseIf Task = 7 Then
                task6.Show()
                Me.Hide()
                calculator.Show()
            ElseIf Task = 8 Then
                boss2.Show()
                Me.Hide()
                calculator.Show()
            ElseIf Task = 9 Then
                task7.Show()
                Me.Hide()
                calculator.Show()
            ElseIf Task = 10 Then
                task8.Show()
                Me.Hide()
                calculator.Show()
            ElseIf Task = 11 Then
                task9.Show()
                Me.Hide()
                calculator.Show()
            ElseIf Task = 12 Then
                gate.Show()
                Me.Hide()
            ElseIf Task = 13 Then
                'do nothing

            End If

        End If
    End Sub
    ''' <summary>
    ''' The first move onto a new station runs on this timer, which also uncovers the path. Each
    ''' tick moves the hero one step and draws back the covering label for the segment just
    ''' entered. The cover only moves while ProceedFlag is False.
    ''' </summary>
    Private Sub tmrFly_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrFly.Tick
        ' Option Strict Off lets the Double step be added to the Integer Top and Left, and whole
        ' steps keep the positions exact.
        imgHerc.Top = imgHerc.Top + rise
        imgHerc.Left = imgHerc.Left + run
        If Task = 1 And ProceedFlag = False Then
            ' On rightward stretches the cover's left edge follows the hero and its width shrinks
            ' by the same amount, so its right edge stays put.
            lbl01.Left = lbl01.Left + run
            lbl01.Width = lbl01.Width - run
        ElseIf Task = 2 And ProceedFlag = False Then
            lbl12.Left = lbl12.Left + run
            lbl12.Width = lbl12.Width - run
        ElseIf Task = 3 And ProceedFlag = False Then
            lbl23.Left = lbl23.Left + run
            lbl23.Width = lbl23.Width - run
        ElseIf Task = 4 And ProceedFlag = False Then
            ' Downward stretches move the top with the hero and shorten the height. Two labels
            ' cover this one, and from 3 to 4 each tick moves 7 pixels.
            lbl34.Top = lbl34.Top + rise
            lbl34.Height = lbl34.Height - rise
            lbl342.Top = lbl342.Top + rise
            lbl342.Height = lbl342.Height - rise
        ElseIf Task = 5 And ProceedFlag = False Then
            ' Leftward stretches keep the left edge and trim the width from the right, because run
            ' is negative here, such as -10 from 4 to 5.
            lbl45.Width = lbl45.Width + run
        ElseIf Task = 6 And ProceedFlag = False Then
            lbl56.Width = lbl56.Width + run
        ElseIf Task = 7 And ProceedFlag = False Then
            lbl67.Width = lbl67.Width + run
        ElseIf Task = 8 And ProceedFlag = False Then
            lbl78.Top = lbl78.Top + rise
            lbl78.Height = lbl78.Height - rise
        ElseIf Task = 9 And ProceedFlag = False Then
            lbl89.Left = lbl89.Left + run
            lbl89.Width = lbl89.Width - run
        ElseIf Task = 10 And ProceedFlag = False Then
            lbl910.Left = lbl910.Left + run
            lbl910.Width = lbl910.Width - run
        ElseIf Task = 11 And ProceedFlag = False Then
            lbl1011.Left = lbl1011.Left + run
            lbl1011.Width = lbl1011.Width - run
        ElseIf Task = 12 And ProceedFlag = False Then
            lbl1112.Left = lbl1112.Left + run
            lbl1112.Width = lbl1112.Width - run
        End If
        ' Arrival needs an exact match with the station table. Stopping the timer is what lets the
        ' buttons respond again.
        If imgHerc.Top = locationY(Task) And imgHerc.Left = locationX(Task) Then
            tmrFly.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Backward moves, and forward moves over an uncovered stretch, use this timer, which moves the
    ''' hero but leaves the labels as they are.
    ''' </summary>
    Private Sub tmrFly1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrFly1.Tick
        imgHerc.Top = imgHerc.Top + rise
        imgHerc.Left = imgHerc.Left + run
        ' Stops once the picture reaches the exact position of the destination station, which
        ' frees the buttons.
        If imgHerc.Top = locationY(Task) And imgHerc.Left = locationX(Task) Then
            tmrFly1.Enabled = False
        End If

    End Sub
End Class
