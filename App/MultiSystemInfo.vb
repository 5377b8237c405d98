''' <summary>
''' Fills the about box when the form loads. The title and window caption come from the current
''' central type's description, and the version is appended to the label's existing text. If
''' anything throws, a fixed title and caption are used instead.
''' </summary>
Public NotInheritable Class MultiSystemInfo

  Private Sub MultiSystemInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      ApplicationTitle.Text = Nz(TipoCentrale("DescTipoCent").ToString, "Configuratore Centrali Galileo")
      Version.Text &= Versione
      Copyright.Text = My.Application.Info.Copyright
      Me.Text = "Info " & TipoCentrale("DescTipoCent").ToString
    Catch ex As Exception
      ApplicationTitle.Text = "Configuratore Centrali Galileo"
      Version.Text &= Versione
      Copyright.Text = My.Application.Info.Copyright
      Me.Text = "Info Configuratore Centrali Galileo"
    End Try

  End Sub

End Class
