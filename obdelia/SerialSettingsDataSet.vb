' Hooks the parity table's row-changing event with a handler in this partial class.
Partial Class SerialSettingsDataSet

    Partial Public Class ParityDataTable

        ''' <summary>
        ''' Runs before each parity row change takes effect; the body does nothing.
        ''' </summary>
        Private Sub ParityDataTable_ParityRowChanging(sender As Object, e As ParityRowChangeEvent) Handles Me.ParityRowChanging

        End Sub

    End Class

End Class
