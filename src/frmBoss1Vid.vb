Public Class frmBoss1Vid

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        ' The boss quiz has already raised TaskCount.
        map.Show()
        sound.PlaySoundFile("map.wav")
        Me.Hide()
    End Sub

End Class
