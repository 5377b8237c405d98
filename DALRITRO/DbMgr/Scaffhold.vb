Imports DALRITRO.Report
Namespace DbMgr
Public Class Scaffhold

    ''' <summary>
    ''' Used only by HasPermission; the shared members take their IDbMgr as an argument.
    ''' </summary>
    Dim _db As IDbMgr
    Dim _autoEditCombosData As New Dictionary(Of Windows.Forms.ComboBox, String)

    Public Sub New(db As IDbMgr)
        _db = db
    End Sub

    ''' <summary>
    ''' Fills cmb from sql; insertEmptyItem puts a row with every column null first, and autoEdit
    ''' hooks a click handler that can open the lookup editor on the table the query reads.
    ''' </summary>
    Public Shared Sub BindLookupCombo(dbmgr As IDbMgr, cmb As Windows.Forms.ComboBox, sql As String, valueMember As String, displayMember As String, Optional insertEmptyItem As Boolean = False, Optional autoEdit As Boolean = False)
        Dim dt As DataTable = dbmgr.Read(sql)
        If insertEmptyItem Then
            Dim newRow As DataRow = dt.NewRow()
            dt.Rows.InsertAt(newRow, 0)
        End If
        cmb.ValueMember = valueMember
        cmb.DisplayMember = displayMember
        cmb.DataSource = dt
        If autoEdit Then
            Dim auto As New AutoEditComboData
            ' The table name is the word after the first FROM: for "select ID, Desc from lkp_Tipi
            ' order by Desc" it gives lkp_Tipi, and with no space after it the name runs to the
            ' end. Only the search uses the upper-cased copy, so the name keeps its case.
            Dim i As Integer = sql.ToUpper.IndexOf("FROM ")
            If (i >= 0) Then
                i += "FROM ".Length
                Dim j As Integer = sql.IndexOf(" ", i)
                If j < 0 Then j = sql.Length
                auto.TableName = sql.Substring(i, j - i)
            End If
            auto.Sql = sql
            auto.EditorTitle = "Modifica tabella di lookup"
            auto.InsertEmptyItem = insertEmptyItem
            auto.ValueMember = valueMember
            auto.DisplayMember = displayMember
            auto.DbMgr = dbmgr
            ' The handler holds auto, which stays alive as long as the combo keeps the handler.
            AddHandler cmb.Click, AddressOf auto.ComboClicked
        End If
    End Sub

    ''' <summary>
    ''' A value that is not a date, such as DBNull, only unchecks the picker and leaves its Value
    ''' unchanged.
    ''' </summary>
    Public Shared Sub SetDateTimePicker(dtp As Windows.Forms.DateTimePicker, value As Object)
        If IsDate(value) Then
            dtp.Value = value
            dtp.Checked = True
        Else
            dtp.Checked = False
        End If

    End Sub
    ''' <summary>
    ''' Nothing when unchecked, so an empty date reaches the caller as no value.
    ''' </summary>
    Public Shared Function GetDateTimePicker(dtp As Windows.Forms.DateTimePicker)
        If dtp.Checked Then
            Return dtp.Value
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Recurses into every non-TextBox control that has children; eccezioni are matched by
    ''' reference, not by name.
    ''' </summary>
    Public Shared Sub AllTextBoxCaseUpper(base As Control, Optional eccezioni As List(Of Control) = Nothing)
        For Each c As Control In base.Controls
            If TypeOf (c) Is TextBox Then
                Dim skip As Boolean = False
                If Not eccezioni Is Nothing Then
                    For Each c1 As Control In eccezioni
                        If c1 Is c Then
                            skip = True
                            Exit For
                        End If
                    Next
                End If
                If Not skip Then
                    CType(c, TextBox).CharacterCasing = CharacterCasing.Upper
                End If
            Else
                If c.Controls.Count > 0 Then AllTextBoxCaseUpper(c, eccezioni)
            End If
        Next
    End Sub


    Private Class AutoEditComboData
        Public TableName As String
        Public EditorTitle As String
        Public Sql As String
        Public ValueMember As String
        Public DisplayMember As String
        Public InsertEmptyItem As Boolean
        Public DbMgr As IDbMgr

        Public Sub ComboClicked(sender As Object, e As EventArgs)
            ' Opens the editor only when some modifier key is held during the click; a plain click
            ' behaves as usual.
            If (Control.ModifierKeys And (Keys.KeyCode Or Keys.Modifiers)) <> 0 Then
                If FormLkpEditor.Apri(Me.DbMgr, TableName, EditorTitle) Then
                    ' Removed before rebinding, because the rebind with autoEdit True adds a fresh
                    ' handler; keeping this one would open the editor twice per click.
                    RemoveHandler CType(sender, Windows.Forms.ComboBox).Click, AddressOf Me.ComboClicked
                    BindLookupCombo(Me.DbMgr, sender, Sql, ValueMember, DisplayMember, InsertEmptyItem, True)
                End If
            End If
        End Sub
    End Class


    ''' <summary>
    ''' 0 when no permission row matches, 1 when Accesso is null or False, 2 when it is True.
    ''' </summary>
    Public Function HasPermission(user As String, perm As String) As Integer
        Dim dt As DataTable = _db.Read("select * from SEC_Permessi where utente = @s and risorsa = @s", user, perm)
        If dt.Rows.Count = 0 Then Return 0
        If dt.Rows(0)("Accesso") Is DBNull.Value OrElse dt.Rows(0)("Accesso") = False Then Return 1
        Return 2
    End Function

    ''' <summary>
    ''' Each column fills the direct child named ux plus the column name with spaces turned to
    ''' underscores, so "Tipo Utente" maps to uxTipo_Utente; type names must match exactly, so
    ''' subclasses are skipped, and nulls become False or 0.
    ''' </summary>
    Public Shared Sub DataBindContainer(dr As DataRow, cont As Windows.Forms.Control)
        For Each col As DataColumn In dr.Table.Columns
            Dim ctrName As String = "ux" & col.ColumnName.Replace(" ", "_")
            Dim ctrls As Windows.Forms.Control() = cont.Controls.Find(ctrName, False)
            If ctrls.Length = 1 Then
                Select Case ctrls(0).GetType.Name
                    Case "TextBox"
                        CType(ctrls(0), Windows.Forms.TextBox).Text = dr(col).ToString
                    Case "CheckBox"
                        CType(ctrls(0), Windows.Forms.CheckBox).Checked = Nz(dr(col), False)
                    Case "ComboBox"
                        CType(ctrls(0), Windows.Forms.ComboBox).SelectedValue = Nz(dr(col), 0)
                End Select
            End If
        Next
    End Sub

    ''' <summary>
    ''' The reverse of DataBindContainer on the same names; an empty TextBox stores an empty string,
    ''' not null.
    ''' </summary>
    Public Shared Sub DataUnBindContainer(dr As DataRow, cont As Windows.Forms.Control)
        For Each col As DataColumn In dr.Table.Columns
            Dim ctrName As String = "ux" & col.ColumnName.Replace(" ", "_")
            Dim ctrls As Windows.Forms.Control() = cont.Controls.Find(ctrName, False)
            If ctrls.Length = 1 Then
                Select Case ctrls(0).GetType.Name
                    Case "TextBox"
                        dr(col) = CType(ctrls(0), Windows.Forms.TextBox).Text
                    Case "CheckBox"
                        dr(col) = Nz(CType(ctrls(0), Windows.Forms.CheckBox).Checked, DBNull.Value)
                    Case "ComboBox"
                        dr(col) = Nz(CType(ctrls(0), Windows.Forms.ComboBox).SelectedValue, DBNull.Value)
                End Select
            End If
        Next
    End Sub

    ''' <summary>
    ''' Both Nothing and DBNull give valoreSeNull, which is 0 unless given.
    ''' </summary>
    Public Shared Function Nz(valore As Object, Optional valoreSeNull As Object = 0)
        If valore Is Nothing OrElse valore Is DBNull.Value Then Return valoreSeNull
        Return valore
    End Function

End Class
End Namespace
