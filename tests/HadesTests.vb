''' <summary>
''' Tests the Hades battle by raising its KeyDown handler and pumping messages until its timers
''' stop. Each test builds a fresh battle through Battle and disposes it with Using, so no battle or
''' timer outlives its test.
''' </summary>
Public Class HadesTests

    ''' <summary>
    ''' A battle as the rules screen starts it, with Hades held still in line with the horse.
    ''' </summary>
    Private Function Battle() As frmHades
        StandOn(13)
        Dim hades As New frmHades
        hades.Show()
        ' With the AI timer off, Hades neither moves nor fires; matching his top to the horse's
        ' lets an arrow from the horse reach him.
        hades.tmrHadesAI.Enabled = False
        hades.imgHades1.Top = hades.imgHorse.Top
        Return hades
    End Function

    <Fact>
    Public Sub HorseMovesWithinItsBoundsAndSpaceShootsAnArrow()
        Using hades As frmHades = Battle()
            Press(hades, Keys.Up)
            Press(hades, Keys.Up)
            ' Two Up presses leave the horse's top at -7; forty Down presses end at 473, so
            ' downward moves stop there however many follow.
            Assert.Equal(-7, hades.imgHorse.Top)
            For i As Integer = 1 To 40
                Press(hades, Keys.Down)
            Next
            Assert.Equal(473, hades.imgHorse.Top)
            Press(hades, Keys.Space)
            Assert.True(hades.imgArrow.Visible And hades.tmrArrow.Enabled)
            ' The arrow starts 40 pixels below the horse's top: 513 against 473.
            Assert.Equal(513, hades.imgArrow.Top)
            Assert.Equal("99999", hades.lblArrows.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ArrowsTakeHadesLivesAndTheHitAfterHisLastEndsTheGame()
        Using hades As frmHades = Battle()
            Press(hades, Keys.Space)
            ' WaitFor pumps messages until the arrow timer switches itself off, which is when its
            ' flight has ended.
            Assert.True(WaitFor(Function() Not hades.tmrArrow.Enabled))
            ' Hades starts at 20 lives, as the miss test shows, so one hit leaves "19 x".
            Assert.Equal("19 x", hades.lblHadesLives.Text)
            Assert.True(hades.imgArrow.Right >= hades.imgHades1.Left)
            For hit As Integer = 2 To 20
                Press(hades, Keys.Space)
                Assert.True(WaitFor(Function() Not hades.tmrArrow.Enabled))
            Next
            ' After twenty hits the count reads 0 yet the battle is still shown; only the next hit
            ' hides it and shows finish.
            Assert.Equal("0 x", hades.lblHadesLives.Text)
            Assert.True(hades.Visible)
            Press(hades, Keys.Space)
            Assert.True(WaitFor(Function() finish.Visible))
            Assert.False(hades.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ArrowThatMissesHadesTakesNoLife()
        Using hades As frmHades = Battle()
            ' Two hundred pixels lower, Hades is out of the arrow's path, so his count stays at
            ' 20.
            hades.imgHades1.Top = hades.imgHorse.Top + 200
            Press(hades, Keys.Space)
            Assert.True(WaitFor(Function() Not hades.tmrArrow.Enabled))
            Assert.Equal("20 x", hades.lblHadesLives.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LightningThatReachesTheHorseTakesOneLife()
        Using hades As frmHades = Battle()
            hades.tmrHadesAI.Enabled = True
            ' With the AI running, the horse's count must move from x 30 by exactly one, to x 29.
            Assert.True(WaitFor(Function() hades.lblHercLives.Text <> "x 30"))
            Assert.Equal("x 29", hades.lblHercLives.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LightningAfterTheLastLifeEndsTheBattleWithOneMessage()
        Using hades As frmHades = Battle()
            ' hercLives is private, so reflection sets it to 0 to reach the case after the last
            ' life at once.
            GetType(frmHades).GetField("hercLives", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(hades, 0)
            Dim messages As Integer = 0
            ' Every 20 ms this timer closes each visible modal form and counts it, acting as the
            ' player dismissing the message.
            Using closer As New Timer With {.Interval = 20}
                AddHandler closer.Tick, Sub()
                                            For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(shown) shown.Modal And shown.Visible).ToList()
                                                messages = messages + 1
                                                box.Close()
                                            Next
                                        End Sub
                closer.Start()
                hades.tmrHadesAI.Enabled = True
                ' The end of the battle shows as its AI timer turning off; by then exactly one
                ' message must have appeared.
                Assert.True(WaitFor(Function() Not hades.tmrHadesAI.Enabled))
            End Using
            Assert.Equal(1, messages)
        End Using
    End Sub

End Class
