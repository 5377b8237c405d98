''' <summary>
''' On the base Load event, sets GalileoMultiSystem's text to a two-line greeting split by CR-LF.
''' </summary>
Public NotInheritable Class Welcome
    Private Sub Welcome_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        GalileoMultiSystem.Text = "Galileo MultiSystem" & vbCrLf & "Welcome!"
    End Sub
End Class
