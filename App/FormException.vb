''' <summary>
''' Offers a quit button that ends the whole application at once with End.
''' </summary>
Public Class FormException

    Private Sub uxQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxQuit.Click
        End
    End Sub
End Class
