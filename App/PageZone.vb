''' <summary>
''' Manages the list of zones on a grid bound to the zones from CurrentData. CaricaZone rebinds the
''' grid and is called from SyncBindings and after each add or modify. The add, modify and delete
''' handlers work through dialogs and then call CurrentData to insert, update or delete zones.
''' </summary>
Public Class PageZone

    Private Sub PageZone_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Public Sub SyncBindings()
        CaricaZone()
    End Sub

    Private Sub CaricaZone()

        uxGrid1.AutoGenerateColumns = False
        uxGrid1.DataSource = CurrentData.GetZones()

    End Sub


    Private Sub ButtonAddZone_Click(sender As Object, e As EventArgs) Handles ButtonAddZone.Click
        Dim dlg As New AddZone()

        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' A zone number that is already in use shows the occupied message and nothing is
            ' inserted.
            If CurrentData.GetZone(CInt(dlg.ComboBoxNumber.Text)) IsNot Nothing Then
                MsgBox(lblAddressOccupied.Text)
                Return
            End If
            CurrentData.InsertZone(CInt(dlg.ComboBoxNumber.Text), dlg.ComboBoxZoneName.Text)
            CaricaZone()
        End If
    End Sub

    Private Sub ButtonModifyZone_Click(sender As Object, e As EventArgs) Handles ButtonModifyZone.Click
        If uxGrid1.CurrentRow Is Nothing Then
            Return
        End If

        Dim dlg As New AddZone()
        dlg.ComboBoxNumber.SelectedValue = uxGrid1.CurrentRow.DataBoundItem("IDZona")
        dlg.OriginalID = CInt(uxGrid1.CurrentRow.DataBoundItem("IDZona"))
        dlg.ComboBoxZoneName.Text = CStr(uxGrid1.CurrentRow.DataBoundItem("DescZona"))

        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' If the number was changed, the zone is inserted under the new number rather than
            ' updated, after the same occupied-number check. Otherwise the name is updated in
            ' place.
            If CInt(dlg.ComboBoxNumber.SelectedValue) <> uxGrid1.CurrentRow.DataBoundItem("IDZona") Then
                If CurrentData.GetZone(CInt(dlg.ComboBoxNumber.Text)) IsNot Nothing Then
                    MsgBox(lblAddressOccupied.Text)
                    Return
                End If
                CurrentData.InsertZone(CInt(dlg.ComboBoxNumber.Text), dlg.ComboBoxZoneName.Text)
            Else
                CurrentData.UpdateZone(CInt(dlg.ComboBoxNumber.Text), dlg.ComboBoxZoneName.Text)

            End If
            CaricaZone()
        End If
    End Sub

    Private Sub ButtonDeleteZone_Click(sender As Object, e As EventArgs) Handles ButtonDeleteZone.Click
        If uxGrid1.CurrentRow Is Nothing Then
            Return
        End If

        Dim rows As DataView = CurrentData.GetModulesByZone(CInt(uxGrid1.CurrentRow.DataBoundItem("IDZona")))
        ' A zone that still has modules asks the user to delete them or move them to another zone.
        ' The choice is passed as True with 0, or as False with the zone picked in the dialog.
        ' Cancelling the dialog leaves everything unchanged.
        If rows.Count > 0 Then
            Dim dlg As New DeleteChangeAreaModule()
            dlg.CurrentArea = CInt(uxGrid1.CurrentRow.DataBoundItem("IDZona"))
            If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                If dlg.RadioButtonDelete.Checked Then
                    CurrentData.DeleteZone(CInt(uxGrid1.CurrentRow.DataBoundItem("IDZona")), True, 0)
                Else
                    CurrentData.DeleteZone(CInt(uxGrid1.CurrentRow.DataBoundItem("IDZona")), False, CInt(dlg.ComboBoxZone.SelectedValue))
                End If
            End If

        Else
            ' A zone with no modules is deleted without any prompt.
            CurrentData.DeleteZone(CInt(uxGrid1.CurrentRow.DataBoundItem("IDZona")), True, 0)

        End If
    End Sub
End Class
