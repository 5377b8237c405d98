' Keeps the owning form's channel buttons in step with this table: after a row changes or is
' deleted, the handlers clear and rebuild the buttons, and a deletion first runs verifyIntegrity.
Partial Class MultiSystemDataSet
    Partial Class ModulesAIMDataTable

        Private Sub ModulesAIMDataTable_ModulesAIMRowChanged(ByVal sender As Object, ByVal e As ModulesAIMRowChangeEvent) Handles Me.ModulesAIMRowChanged
            ' Any exception here is discarded, so a failed rebuild never blocks the row change.
            Try
                CType(DataSet, MultiSystemDataSet).parentForm.ClearChannelButtons()
                CType(DataSet, MultiSystemDataSet).parentForm.InitializeChannelButtons()
            Catch
            End Try
        End Sub

        Private Sub ModulesAIMDataTable_ModulesAIMRowDeleted(ByVal sender As Object, ByVal e As ModulesAIMRowChangeEvent) Handles Me.ModulesAIMRowDeleted
            ' Exceptions are not caught here; they reach the code that deleted the row.
            CType(DataSet, MultiSystemDataSet).parentForm.verifyIntegrity()
            CType(DataSet, MultiSystemDataSet).parentForm.ClearChannelButtons()
            CType(DataSet, MultiSystemDataSet).parentForm.InitializeChannelButtons()
        End Sub
    End Class
End Class
