''' <summary>
''' Shows the rows of an assigned DataTable in a grid and returns the user's choice as DialogResult:
''' OK from Continue, Cancel from Cancel.
''' </summary>
Public Class FormConfCancMdl
    Dim _dt As DataTable

    Property Tabella As DataTable
        Get
            Return _dt
        End Get
        Set
            _dt = Value
            ' Set before binding, so only the grid's predefined columns appear.
            uxGrid1.AutoGenerateColumns = False
            uxGrid1.DataSource = _dt
        End Set
    End Property

    Private Sub FormConfCancMdl_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub uxContinue_Click(sender As Object, e As EventArgs) Handles uxContinue.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub uxCancel_Click(sender As Object, e As EventArgs) Handles uxCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub


End Class
