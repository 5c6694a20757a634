''' <summary>
''' Hides this window when its exit button is clicked, without closing it.
''' </summary>
Public Class About

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Hide()
    End Sub
End Class
