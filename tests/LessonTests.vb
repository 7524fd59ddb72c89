''' <summary>
''' Runs every lesson through one script in PlayLesson, given the station number, the screen, the
''' names of its answer controls, and one wrong and one right set of answers. Lists names combo
''' boxes and Boxes names text boxes; Answer fills either kind. Station 4 is missing because
''' BossTests uses it for the first boss, so task4 sits at station 5.
''' </summary>
Public Class LessonTests

    ''' <summary>
    ''' Opens a lesson from the map at its station, checks a try with question a) empty and b)
    ''' wrong, then completes it twice: the first Continue counts the task, the second does not.
    ''' </summary>
    Private Sub PlayLesson(ByVal station As Integer, ByVal screen As Form, ByVal answers() As String, ByVal wrong() As String, ByVal right() As String)
        StandOn(station)
        map.cmdAttempt.PerformClick()
        Assert.True(screen.Visible And calculator.Visible And Not map.Visible)
        Answer(screen, answers, wrong)
        Click(screen, "cmdCheck")
        Assert.Equal("cross cross tick", Marks(screen, 3))
        Assert.False(Find(screen, "cmdContinue").Visible)
        For completion As Integer = 1 To 2
            If completion = 2 Then
                map.cmdAttempt.PerformClick()
                Assert.True(screen.Visible And calculator.Visible)
                ' After the first Continue the answers were cleared: the controls are still shown,
                ' but an immediate Check marks all three wrong.
                Assert.True(answers.All(Function(name) Find(screen, name).Visible))
                Click(screen, "cmdCheck")
                Assert.Equal("cross cross cross", Marks(screen, 3))
                Assert.False(Find(screen, "cmdContinue").Visible)
            End If
            Answer(screen, answers, right)
            Click(screen, "cmdCheck")
            Assert.Equal("tick tick tick", Marks(screen, 3))
            Click(screen, "cmdContinue")
            ' station + 1 on both passes, because ProceedFlag keeps the second Continue from
            ' counting again.
            Assert.Equal(station + 1, TaskCount)
            Assert.True(map.Visible And map.cmdNext.Visible)
            Assert.False(screen.Visible Or calculator.Visible)
        Next
    End Sub

    Private ReadOnly Lists() As String = {"cmbA", "cmbB", "cmbC"}
    Private ReadOnly Boxes() As String = {"txtanswera", "txtanswerb", "txtanswerc"}

    <Fact>
    Public Sub Task1NonStandardLength()
        PlayLesson(1, task1, Lists, {"", "Footprints", "Footprints"}, {"Fingertip width", "House length", "Footprints"})
    End Sub

    <Fact>
    Public Sub Task2StandardLength()
        PlayLesson(2, task2, Lists, {"", "m", "m"}, {"m", "cm", "m"})
    End Sub

    <Fact>
    Public Sub Task3ProblemsWithLength()
        ' "35 " with a trailing space is a cross, as the match is on exact text.
        PlayLesson(3, task3, Boxes, {"", "35 ", "300"}, {"23", "35", "300"})
    End Sub

    <Fact>
    Public Sub Task4NonStandardPerimeter()
        PlayLesson(5, task4, Lists, {"", "House length", "House length"}, {"Fingertip width", "Footprints", "House length"})
    End Sub

    <Fact>
    Public Sub Task5StandardPerimeter()
        PlayLesson(6, task5, Boxes, {"", "40", "12"}, {"26", "160", "12"})
    End Sub

    <Fact>
    Public Sub Task6MissingSide()
        PlayLesson(7, task6, Boxes, {"", "6", "6"}, {"9", "4", "6"})
    End Sub

    <Fact>
    Public Sub Task7SquareUnits()
        ' 018 is wrong although it equals 18 in value.
        PlayLesson(9, task7, Boxes, {"", "018", "16"}, {"18", "12", "16"})
    End Sub

    <Fact>
    Public Sub Task8AreaUnits()
        PlayLesson(10, task8, Lists, {"", "Square centimetre", "Square kilometre"}, {"Square centimetre", "Square metre", "Square kilometre"})
    End Sub

    <Fact>
    Public Sub Task9AreaOfRectanglesTakesEitherOrder()
        Dim rows() As String = {"txta1", "txta2", "txta3", "txtb1", "txtb2", "txtb3", "txtc1", "txtc2", "txtc3"}
        ' Each row of three boxes earns one mark: row c is right as 6, 3, 18 in the wrong set and
        ' as 3, 6, 18 in the right set, so either factor order is accepted.
        PlayLesson(11, task9, rows, {"7", "7", "", "12", "12", "240", "6", "3", "18"}, {"7", "7", "49", "20", "12", "240", "3", "6", "18"})
    End Sub

End Class
