''' <summary>
''' A freehand sketch pad: a mouse press sets where a stroke starts, each move with the left button
''' held draws a black line onto the pad's bitmap, and Clear swaps in a new white bitmap.
''' </summary>
Public Class frmDraw

    ''' <summary>
    ''' Starts at (0,0), so a left-button move that arrives with no MouseDown before it draws from
    ''' the pad's top-left corner.
    ''' </summary>
    Dim lastPoint As Point

    ''' <summary>
    ''' A fresh white page when the pad first loads and on every Clear.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load, cmdClear.Click
        Dim page As New Bitmap(picPad.Width, picPad.Height)
        Using g As Graphics = Graphics.FromImage(page)
            g.Clear(Color.White)
        End Using
        picPad.Image = page
    End Sub

    Private Sub picPad_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picPad.MouseDown
        lastPoint = e.Location
    End Sub

    Private Sub picPad_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picPad.MouseMove
        If e.Button = MouseButtons.Left Then
            ' Strokes are drawn into the bitmap itself, so they survive repaints; Invalidate then
            ' makes the box show them.
            Using g As Graphics = Graphics.FromImage(picPad.Image)
                g.DrawLine(Pens.Black, lastPoint, e.Location)
            End Using
            ' Moving the start point joins the segments into one stroke: a drag from (10,10) to
            ' (60,10) then to (60,40) gives two connected lines.
            lastPoint = e.Location
            picPad.Invalidate()
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Hiding keeps the picture, so reopening the pad shows the last drawing until Clear is
        ' pressed.
        Me.Hide()
    End Sub

End Class
