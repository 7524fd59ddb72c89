Public Class frmHadesPrep

    Private Sub cmdFight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFight.Click
        ' Made here, not in Module1: its designer starts the battle timers as soon as it exists.
        Dim hades As New frmHades
        hades.Show()
        Me.Hide()
    End Sub

End Class
