Public Class frmHades
    Dim arrowFlying, lightningFlying As Boolean 'variable is used in arrow motion
    Dim arrows As Integer 'the amount of arrows
    Dim hercLives, hadesLives As Integer 'both characters lives
    Dim flagFire As Boolean

    Private Sub frmHades_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        arrowFlying = False 'false means stand still
        lightningFlying = False
        flagFire = False
        arrows = 100000 'amount of arrows to start with
        hercLives = 30 'Hercules'lives
        hadesLives = 20 'Hades'lives
    End Sub

    Private Sub frmHades_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' With the start at Top 9 and steps of 16, the horse can reach from -7 up to 473.
        If e.KeyCode = Keys.Down And imgHorse.Top < 472 Then 'boundary
            imgHorse.Top = imgHorse.Top + 16 ' horse move down the screen
        End If
        If e.KeyCode = Keys.Up And imgHorse.Top > 0 Then
            imgHorse.Top = imgHorse.Top - 16
        End If
        If e.KeyCode = Keys.Space Then
            If arrows = 0 Then 'no arrows left
                Beep()
            Else
                If arrowFlying = False Then 'arrow stands still and he has at least 1 more arrows
                    arrows = arrows - 1
                    lblArrows.Text = arrows 'change the amount of arrows remaining
                    imgArrow.Top = imgHorse.Top + 40  ''horse shoots arrow, but starts at horses'middle
                    imgArrow.Left = 80 ''left of the screen right above center of horse
                    imgArrow.Visible = True ''make the arrow visible
                    arrowFlying = True ''change status of arrow to moving
                    tmrArrow.Enabled = True ''start countdown to move right by 32
                End If
            End If
        End If
        If e.KeyCode = Keys.G Then ''secret key G
            tmrHadesAction.Enabled = True 'starts the Hades animation
        End If
    End Sub

    Private Sub tmrArrow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrArrow.Tick
        imgArrow.Left = imgArrow.Left + 32 'moves right
        ' Arrows start at Left 80 and move 32 per tick, so the first position past 904 is 912 (26
        ' ticks). Only the arrow's top edge is tested, and it must lie strictly inside Hades'
        ' height.
        If imgArrow.Left > 904 And imgHades1.Top < imgArrow.Top And imgArrow.Top < imgHades1.Top + imgHades1.Height Then 'if the arrow is close enough than it hits hades
            hadesLives = hadesLives - 1 'hades looses a life
            tmrFire.Enabled = True ''starts fire countdown for hades
            ' Lives go below zero before the win, so Hades takes 21 hits from a start of 20.
            If hadesLives < 0 Then ''if no lives and you win
                tmrArrow.Enabled = False 'end of level and now stop motion
                tmrHadesAction.Enabled = False
                tmrHadesAI.Enabled = False
                tmrLightning.Enabled = False
                tmrMusic.Enabled = False
                imgArrow.Visible = False
                imgLightning.Visible = False
                ' Setting both flags to True blocks further arrows and lightning once the level is
                ' over.
                arrowFlying = True
                lightningFlying = True
                finish.Show() ''makes finish form appear
                sound.PlaySoundFile("blank.wav") ''stop sound
                Me.Hide()
            Else ''keep playing
                lblHadesLives.Text = hadesLives & " x"
                imgArrow.Visible = False
                tmrArrow.Enabled = False
                arrowFlying = False
            End If
        End If
        ' Past 1040 the arrow is beyond the 1024-wide form, so it is freed for the next shot.
        If imgArrow.Left > 1040 Then
            imgArrow.Visible = False
            tmrArrow.Enabled = False
            arrowFlying = False
        End If
    End Sub

    Private Sub tmrHadesAction_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrHadesAction.Tick
        ' While an arrow is in flight the swap is skipped, so the first tick only restores
        ' imgHades1 and stops.
        If imgHades1.Visible = True And arrowFlying = False Then
            imgHades2.Visible = True
            imgHades1.Visible = False
        Else
            imgHades1.Visible = True
            imgHades2.Visible = False
            tmrHadesAction.Enabled = False
        End If
    End Sub

    Private Sub tmrHadesAI_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrHadesAI.Tick
        Randomize()
        Dim randomAI As Integer = Int(Rnd() * 10) ''may randomly decide to shoot or move
        If 0 <= randomAI And randomAI <= 8 Then  ' hades may not always just move but may shoot too
            If imgHorse.Top < imgHades1.Top Then 'move up
                imgHades1.Top = imgHades1.Top - 8
                imgHades2.Top = imgHades2.Top - 8
            ElseIf imgHorse.Top > imgHades1.Top Then  'move down
                imgHades1.Top = imgHades1.Top + 8
                imgHades2.Top = imgHades2.Top + 8
            ElseIf imgHorse.Top = imgHades1.Top And lightningFlying = False Then
                tmrHadesAction.Enabled = True ''allows the hades action to run
                ' The lightning begins 16 below the horse's top, inside the hit range used by
                ' tmrLightning unless the horse moves first.
                imgLightning.Top = imgHades1.Top + 16  ''starts below arrow so i can animate
                imgLightning.Left = 912 ''just left of Hades so he fires right at Hercules
                imgLightning.Visible = True ''makes lightning visible
                tmrLightning.Enabled = True ''starts lightning countdown
                lightningFlying = True
            End If
        End If
    End Sub

    Private Sub tmrLightning_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLightning.Tick
        imgLightning.Left = imgLightning.Left - 16 'move lightning to the left
        ' Lightning starts at 912 and moves 16 per tick, so the first position under 72 is 64 (53
        ' ticks).
        If imgLightning.Left < 72 And imgHorse.Top < imgLightning.Top And imgLightning.Top < imgHorse.Top + imgHorse.Height Then 'lightning is going to hit horse
            hercLives = hercLives - 1
            If hercLives < 0 Then 'loose game
                tmrArrow.Enabled = False 'end game
                tmrHadesAction.Enabled = False
                tmrHadesAI.Enabled = False
                tmrLightning.Enabled = False
                imgLightning.Visible = False
                imgArrow.Visible = False
                arrowFlying = True
                lightningFlying = True
            Else ''keep playing
                lblHercLives.Text = "x " & hercLives 'change amount of herc lives
                imgLightning.Visible = False
                tmrLightning.Enabled = False ''end lightning countdown
                lightningFlying = False
            End If
        End If
        If imgLightning.Left < 0 Then ''if goes past left
            imgLightning.Visible = False
            tmrLightning.Enabled = False
            lightningFlying = False
        End If
        If hercLives < 0 Then ''if no more lives
            MsgBox("You've learned to much throughout your journey, you are now immortal!!") ''taunting dead user
        End If
    End Sub

    ''' <summary>
    ''' The flash lasts two ticks: the blue fire image, then the image from imgHades.
    ''' </summary>
    Private Sub tmrFire_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrFire.Tick
        If flagFire = False Then
            imgHades1.Image = imgBlueFire.Image 'when Hades loses a life, he'll change the image temporarily
            flagFire = True
        ElseIf flagFire = True Then
            imgHades1.Image = imgHades.Image
            flagFire = False
            tmrFire.Enabled = False 'ends tmrFire
        End If
    End Sub

    Private Sub tmrMusic_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrMusic.Tick
        sound.PlaySoundFile("boss.wav") 'every 86 seconds I'll play the boss music
    End Sub
End Class
