''' <summary>
''' Follows the opening of the game: title page to storyline, storyline to map, the introduction
''' station, and flying between the first two stations. Each test resets the shared screens with
''' StandOn(0) first.
''' </summary>
Public Class JourneyTests

    <Fact>
    Public Sub TitlePageStartLightsUpAndOpensTheStoryline()
        StandOn(0)
        Dim title As New frmTitlePage()
        title.Show()
        ' The title page's handlers are private, so Raise calls them by name; hovering over the
        ' first start image swaps it for the second.
        Raise(title, "imgStart1_MouseMove", New MouseEventArgs(MouseButtons.None, 0, 10, 10, 0))
        Assert.True(title.imgStart2.Visible And Not title.imgStart1.Visible)
        Raise(title, "imgStart2_Click", EventArgs.Empty)
        Assert.True(storyline.Visible)
        Assert.False(title.Visible)
    End Sub

    <Fact>
    Public Sub StorylineBeginsTheAdventureOnTheMap()
        StandOn(0)
        map.Hide()
        storyline.Show()
        storyline.cmdBegin.PerformClick()
        Assert.True(map.Visible)
        Assert.False(storyline.Visible)
    End Sub

    <Fact>
    Public Sub TaskIntroOpensThePadAndCountsStationZero()
        StandOn(0)
        map.cmdAttempt.PerformClick()
        Assert.True(taskintro.Visible And calculator.Visible)
        taskintro.cmdPegasus.PerformClick()
        Assert.True(draw.Visible)
        taskintro.cmdContinue.PerformClick()
        Assert.Equal(1, TaskCount)
        Assert.True(map.Visible And map.cmdNext.Visible)
        Assert.False(taskintro.Visible Or calculator.Visible)
    End Sub

    <Fact>
    Public Sub MapFliesToTheNextStationOnlyOnceItsTaskIsDoneAndBack()
        StandOn(0)
        Assert.Equal(New Point(16, 88), map.imgHerc.Location)
        Dim coverWidth As Integer = map.lbl01.Width
        map.cmdNext.PerformClick()
        ' Task stays 0 while station 0 is not yet counted, so the map does not move.
        Assert.Equal(0, Task)
        map.cmdAttempt.PerformClick()
        taskintro.cmdContinue.PerformClick()
        map.cmdNext.PerformClick()
        ' tmrFly animates the forward flight; the test waits for it to stop before reading the
        ' position.
        Assert.True(WaitFor(Function() Not map.tmrFly.Enabled))
        Assert.Equal(1, Task)
        Assert.Equal(New Point(272, 56), map.imgHerc.Location)
        ' Arriving at station 1 narrows the lbl01 cover.
        Assert.True(map.lbl01.Width < coverWidth)
        Dim uncovered As Integer = map.lbl01.Left
        Assert.False(map.cmdNext.Visible)
        map.cmdPrevious.PerformClick()
        ' tmrFly1 carries the flight back; on return Next is visible again because station 0 is
        ' already counted.
        Assert.True(WaitFor(Function() Not map.tmrFly1.Enabled))
        Assert.Equal(0, Task)
        Assert.Equal(New Point(16, 88), map.imgHerc.Location)
        Assert.True(map.cmdNext.Visible)
        map.cmdNext.PerformClick()
        Assert.True(WaitFor(Function() Not map.tmrFly.Enabled And Not map.tmrFly1.Enabled))
        Assert.Equal(New Point(272, 56), map.imgHerc.Location)
        ' A second trip forward leaves lbl01 where the first trip left it.
        Assert.Equal(uncovered, map.lbl01.Left)
    End Sub

End Class
