''' <summary>
''' Form to manage areas deletion or change
''' </summary>
Public Class DeleteChangeAreaModule
    Private _currentArea As Integer = 0


    ''' <summary>
    ''' Property used to set the current area to be deleted/changed
    ''' </summary>
    Public Property CurrentArea() As Integer
        Get
            Return _currentArea
        End Get
        Set(ByVal value As Integer)
            _currentArea = value

            Dim dv As DataView

            dv = Globali.CurrentData.GetZones().ToTable().DefaultView
            ' Leaves the current area's own zone out of the targets; an area of 5 gives the filter
            ' "IDZona <> 5".
            dv.RowFilter = "IDZona <> " & value
            ' Members are set before DataSource so the binding uses these columns.
            ComboBoxZone.ValueMember = "IDZona"
            ComboBoxZone.DisplayMember = "DescZona"
            ComboBoxZone.DataSource = dv

            ' With no other zone, the list stays empty and unselected, so OK is refused while
            ' change is checked.
            If dv.Count > 0 Then
                ComboBoxZone.SelectedIndex = 0
            End If
        End Set
    End Property


    ''' <summary>
    ''' Close form
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Empty text means no target zone is chosen; deleting needs no target.
        If Me.RadioButtonChange.Checked AndAlso ComboBoxZone.Text = "" Then
            MessageBox.Show(lblInvalidZone.Text)
            Exit Sub
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Close form
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Disable the zone selection when deleting the area
    ''' </summary>
    Private Sub RadioButtonDelete_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonDelete.CheckedChanged
        ComboBoxZone.Enabled = False
    End Sub

    Private Sub RadioButtonChange_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonChange.CheckedChanged
        ComboBoxZone.Enabled = True
    End Sub
End Class
