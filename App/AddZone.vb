' A dialog for picking a zone name from the existing zone descriptions and a number from the list
' of zone addresses. The constructor fills both combo boxes before the caller sets OriginalID. The
' number combo's change handler shows lblNumberUsed when another zone already holds the chosen
' number. OK stays blocked while that label is visible or the name is empty.
Imports System.Windows.Forms

Public Class AddZone
    Private _originalID As Integer = 0
    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
        Me.FillComboBoxZoneName()
        Me.CaricaComboNumeri()

    End Sub
    Public Property OriginalID() As Integer
        Get
            Return Me._originalID
        End Get
        Set(ByVal value As Integer)
            Me._originalID = value
            ' Setting DataSource in the constructor may raise the change event while OriginalID is
            ' still 0. Re-running the check here stops the zone's own number from being flagged as
            ' used.
            Me.ComboBoxNumber_SelectedValueChanged(Nothing, EventArgs.Empty)
        End Set
    End Property
    Private Sub CaricaComboNumeri()
        Dim numTable As New DataTable

        numTable.Columns.Add("Num", GetType(Integer))
        For Each t As Integer In CurrentData.GetZoneAddresses(False)
            numTable.Rows.Add(t)
        Next
        ' DisplayMember and ValueMember both point at Num, so SelectedValue is the address integer
        ' itself.
        Me.ComboBoxNumber.DisplayMember = "Num"
        Me.ComboBoxNumber.ValueMember = "Num"
        Me.ComboBoxNumber.DataSource = numTable
    End Sub
    Private Sub FillComboBoxZoneName()
        Dim myView As DataView = CurrentData.GetZones
        For Each drw As DataRowView In myView
            Me.ComboBoxZoneName.Items.Add(drw("DescZona").ToString)
        Next
    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The label's visibility works as the validation flag, so OK does nothing while the number
        ' is taken.
        If Me.lblNumberUsed.Visible = True Then
            Exit Sub
        Else
            If Me.ComboBoxZoneName.Text = "" Then
                MessageBox.Show(My.Resources.strFillAll, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ComboBoxNumber_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBoxNumber.SelectedValueChanged
        ' A number equal to OriginalID is never flagged, so an edited zone can keep its address.
        ' Any other number is checked against the current data.
        If Me.ComboBoxNumber.SelectedValue = Me.OriginalID Then
            'nulla da fare
            Me.lblNumberUsed.Visible = False
        Else
            If CurrentData.IsZoneAddressTaken(CUInt(ComboBoxNumber.SelectedValue)) Then
                Me.lblNumberUsed.Visible = True
            Else
                Me.lblNumberUsed.Visible = False
            End If
        End If
    End Sub

End Class
