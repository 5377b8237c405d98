Namespace dataGridViewExtraColumns

    ''' <summary>
    ''' Text column whose cells show their value masked, and edit it in a box that masks what is
    ''' typed. The cell value itself stays the plain text.
    ''' </summary>
    Public Class DataGridViewPasswordColumn
        Inherits DataGridViewTextBoxColumn

        Public Sub New()
            CellTemplate = New DataGridViewPasswordCell
        End Sub
    End Class

    Public Class DataGridViewPasswordCell
        Inherits DataGridViewTextBoxCell

        Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, ByVal cellState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
            Dim masked As String = New String("*"c, If(formattedValue, "").ToString.Length)
            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, masked, errorText, cellStyle, advancedBorderStyle, paintParts)
        End Sub

        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
            CType(DataGridView.EditingControl, TextBox).UseSystemPasswordChar = True
        End Sub

        ' The grid hands the same editing box to its other text columns, so the mask comes off here.
        Public Overrides Sub DetachEditingControl()
            Dim box As TextBox = TryCast(DataGridView.EditingControl, TextBox)
            If box IsNot Nothing Then box.UseSystemPasswordChar = False
            MyBase.DetachEditingControl()
        End Sub
    End Class

End Namespace
