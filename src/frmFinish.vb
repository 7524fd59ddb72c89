''' <summary>
''' Exit ends the whole program at once with End.
''' </summary>
Public Class frmFinish

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        End
    End Sub

End Class
