''' <summary>
''' The Throw button shows the boss1vid screen and hides this one.
''' </summary>
Public Class frmBoss1Second

    Private Sub cmdThrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdThrow.Click
        boss1vid.Show()
        Me.Hide()
    End Sub

End Class
