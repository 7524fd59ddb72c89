''' <summary>
''' Drives the game's screens as a player would: raises the handlers that the designers wire to
''' mouse and key events, types answers, reads the marks, and pumps messages while timers run.
''' </summary>
Friend Module Ui

    Sub Raise(ByVal target As Object, ByVal handler As String, ByVal e As EventArgs)
        target.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {Nothing, e})
    End Sub

    Sub Press(ByVal screen As Form, ByVal key As Keys)
        Raise(screen, screen.Name & "_KeyDown", New KeyEventArgs(key))
    End Sub

    Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20) As Boolean
        Dim deadline As DateTime = DateTime.Now.AddSeconds(seconds)
        Do Until condition() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
        Return condition()
    End Function

    ''' <summary>
    ''' Hides every screen and shows the map at a station whose task is not done yet.
    ''' </summary>
    Sub StandOn(ByVal station As Integer)
        For Each screen As Form In Application.OpenForms.Cast(Of Form)().ToList()
            screen.Hide()
        Next
        map.Show()
        Task = station
        TaskCount = station
        ProceedFlag = False
        map.cmdNext.Visible = False
    End Sub

    Function Find(ByVal screen As Form, ByVal name As String) As Control
        Return screen.Controls.Find(name, True).Single()
    End Function

    Sub Click(ByVal screen As Form, ByVal name As String)
        CType(Find(screen, name), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Types each answer, or picks it from a list; an empty answer leaves a list unpicked.
    ''' </summary>
    Sub Answer(ByVal screen As Form, ByVal names() As String, ByVal values() As String)
        For i As Integer = 0 To names.Length - 1
            Dim box As Control = Find(screen, names(i))
            If TypeOf box Is ComboBox Then
                CType(box, ComboBox).SelectedIndex = CType(box, ComboBox).FindStringExact(values(i))
            Else
                box.Text = values(i)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The mark beside each question: tick, cross or none.
    ''' </summary>
    Function Marks(ByVal screen As Form, ByVal count As Integer) As String
        Dim shown As New List(Of String)
        For n As Integer = 1 To count
            If Find(screen, "imgCheck" & n).Visible Then
                shown.Add("tick")
            ElseIf Find(screen, "imgWrong" & n).Visible Then
                shown.Add("cross")
            Else
                shown.Add("none")
            End If
        Next
        Return String.Join(" ", shown)
    End Function

End Module
