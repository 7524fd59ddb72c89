''' <summary>
''' Checks the calculator by pressing its captioned buttons, and the drawing pad by calling its
''' private mouse handlers and reading pixels.
''' </summary>
Public Class ToolTests

    ''' <summary>
    ''' Presses the calculator's keys one by one, by their captions.
    ''' </summary>
    Private Function Calculate(ByVal keys As String) As String
        calculator.Show()
        For Each key As Char In keys
            ' Single fails unless exactly one button has the caption, so each character must be a
            ' key caption such as C, x or =.
            calculator.Controls.OfType(Of Button)().Single(Function(button) button.Text = key).PerformClick()
        Next
        Return calculator.txtDisplay.Text
    End Function

    <Fact>
    Public Sub CalculatorAddsAndDividesIntoDecimals()
        Assert.Equal("42", Calculate("C12+30="))
        Assert.Equal("3.5", Calculate("C7/2="))
    End Sub

    <Fact>
    Public Sub CalculatorChainsLeftToRightAndClears()
        Assert.Equal("20", Calculate("C2+3x4="))
        ' A lone = with nothing pending leaves the display as it was.
        Assert.Equal("20", Calculate("="))
        ' C after 5+ drops the pending addition, so a later 3= simply shows 3.
        Assert.Equal("0", Calculate("5+C"))
        Assert.Equal("3", Calculate("3="))
    End Sub

    <Fact>
    Public Sub PadDrawsClearsAndClosesAndPegasusBringsItBack()
        draw.Show()
        Raise(draw, "picPad_MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Raise(draw, "picPad_MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 60, 10, 0))
        ' Pixel (35,10) lies on the line drawn from (10,10) to (60,10).
        Assert.Equal(Color.Black.ToArgb(), CType(draw.picPad.Image, Bitmap).GetPixel(35, 10).ToArgb())
        draw.cmdClear.PerformClick()
        Assert.Equal(Color.White.ToArgb(), CType(draw.picPad.Image, Bitmap).GetPixel(35, 10).ToArgb())
        draw.cmdClose.PerformClick()
        Assert.False(draw.Visible)
        ' The pad also reopens from a lesson's Pegasus button.
        StandOn(1)
        map.cmdAttempt.PerformClick()
        task1.cmdPegasus.PerformClick()
        Assert.True(draw.Visible)
    End Sub

End Class
