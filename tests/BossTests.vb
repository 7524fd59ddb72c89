''' <summary>
''' Plays each boss station from the map through to its follow-up screens, pressing buttons with
''' PerformClick and reading marks with the Ui helpers. Each test first calls StandOn, so the
''' station's task is not yet counted and its screens start hidden.
''' </summary>
Public Class BossTests

    <Fact>
    Public Sub CyclopsQuizLeadsThroughHermesSecretBackToTheMap()
        StandOn(4)
        map.cmdAttempt.PerformClick()
        Assert.True(boss1.Visible And calculator.Visible)
        Dim answers() As String = {"cmb1", "cmb2", "txt3", "txt4", "txt5"}
        ' Footprints and 08 are crosses while 172 and 24 are ticks, so 08 does not pass for 8: the
        ' text must match exactly.
        Answer(boss1, answers, {"Footprints", "m", "08", "172", "24"})
        boss1.cmdSubmit.PerformClick()
        Assert.Equal("cross tick cross tick tick", Marks(boss1, 5))
        ' While any answer is wrong, the button keeps its Submit caption, so pressing it again
        ' only checks again.
        Assert.Equal("Submit Answers", boss1.cmdSubmit.Text)
        Answer(boss1, answers, {"House length", "m", "8", "172", "24"})
        boss1.cmdSubmit.PerformClick()
        Assert.Equal("tick tick tick tick tick", Marks(boss1, 5))
        ' With all five ticks, the next press of the same button moves on and counts the station,
        ' taking TaskCount from 4 to 5.
        boss1.cmdSubmit.PerformClick()
        Assert.Equal(5, TaskCount)
        Assert.True(boss12.Visible)
        Assert.False(boss1.Visible Or calculator.Visible)
        boss12.cmdThrow.PerformClick()
        Assert.True(boss1vid.Visible And Not boss12.Visible)
        boss1vid.cmdContinue.PerformClick()
        Assert.True(map.Visible And map.cmdNext.Visible And Not boss1vid.Visible)
        map.cmdAttempt.PerformClick()
        ' Reopening the finished quiz and submitting at once marks all five wrong, so the earlier
        ' answers do not carry over.
        boss1.cmdSubmit.PerformClick()
        Assert.Equal("cross cross cross cross cross", Marks(boss1, 5))
    End Sub

    <Fact>
    Public Sub CentaurQuizLeadsThroughTheFenceBackToTheMap()
        StandOn(8)
        map.cmdAttempt.PerformClick()
        Assert.True(boss2.Visible And calculator.Visible)
        Dim answers() As String = {"ans1", "ans2", "ans3"}
        ' 22.0 is a cross although it equals 22 in value, and the empty third box is a cross too.
        Answer(boss2, answers, {"22.0", "140", ""})
        boss2.cmdSubmit.PerformClick()
        Assert.Equal("cross tick cross", Marks(boss2, 3))
        Answer(boss2, answers, {"22", "140", "4"})
        boss2.cmdSubmit.PerformClick()
        ' Here the caption changes once every answer is right, and the next press leaves the quiz.
        Assert.Equal("Continue Adventure!", boss2.cmdSubmit.Text)
        boss2.cmdSubmit.PerformClick()
        Assert.Equal(9, TaskCount)
        Assert.True(boss2second.Visible And Not boss2.Visible)
        boss2second.cmdBuild.PerformClick()
        Assert.True(boss2vid.Visible And Not boss2second.Visible)
        boss2vid.cmdContinue.PerformClick()
        Assert.True(map.Visible And map.cmdNext.Visible And Not boss2vid.Visible)
    End Sub

    <Fact>
    Public Sub GateOpensOnTheRightAreasAndLeadsToTheBattle()
        StandOn(12)
        map.cmdAttempt.PerformClick()
        Assert.True(gate.Visible)
        ' The gate opens without the calculator, unlike the lessons and the other boss quizzes.
        Assert.False(calculator.Visible)
        Dim answers() As String = {"txtanswera", "txtanswerb", "txtanswerc"}
        Answer(gate, answers, {"", "41", "1221"})
        gate.cmdCheck.PerformClick()
        Assert.Equal("cross cross tick", Marks(gate, 3))
        Assert.False(gate.cmdContinue.Visible)
        Answer(gate, answers, {"100", "40", "1221"})
        gate.cmdCheck.PerformClick()
        Assert.Equal("tick tick tick", Marks(gate, 3))
        gate.cmdContinue.PerformClick()
        Assert.True(hadesprep.Visible And Not gate.Visible)
        hadesprep.cmdFight.PerformClick()
        ' frmHadesPrep builds a new frmHades on each Fight, so the battle is found among the open
        ' forms, must be the only visible one, and is disposed so that later tests do not see it.
        Dim battles = Application.OpenForms.OfType(Of frmHades)().Where(Function(battle) battle.Visible).ToList()
        Assert.Single(battles)
        Assert.False(hadesprep.Visible)
        battles(0).Dispose()
    End Sub

End Class
