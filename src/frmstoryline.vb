''' <summary>
''' Begin shows the map, plays map.wav and hides the storyline.
''' </summary>
Public Class frmstoryline

    Private Sub cmdBegin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBegin.Click
        map.Show()
        sound.PlaySoundFile("map.wav")
        Me.Hide()
    End Sub

End Class
