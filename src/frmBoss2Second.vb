''' <summary>
''' The Build button shows the boss2vid screen and hides this one.
''' </summary>
Public Class frmBoss2Second

    Private Sub cmdBuild_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuild.Click
        boss2vid.Show()
        Me.Hide()
    End Sub

End Class
