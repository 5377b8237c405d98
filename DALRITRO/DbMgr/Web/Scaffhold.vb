Imports System.Web.UI
Imports System.Web.UI.WebControls
Namespace DbMgr.Web
Public Class Scaffhold

    ''' <summary>
    ''' Like the desktop BindLookupCombo without autoEdit; DataBind is what copies the table's rows
    ''' into the list's items.
    ''' </summary>
    Public Shared Sub BindLookupCombo(dbmgr As IDbMgr, cmb As DropDownList, sql As String, valueMember As String, displayMember As String, Optional insertEmptyItem As Boolean = False)
        Dim dt As DataTable = dbmgr.Read(sql)
        If insertEmptyItem Then
            Dim newRow As DataRow = dt.NewRow()
            dt.Rows.InsertAt(newRow, 0)
        End If
        cmb.DataValueField = valueMember
        cmb.DataTextField = displayMember
        cmb.DataSource = dt
        cmb.DataBind()
    End Sub

    ''' <summary>
    ''' Returns a JavaScript array literal of {value, label} objects in single quotes, or "[]" when
    ''' the query has no rows.
    ''' </summary>
    Public Shared Function Autocomplete(dbmgr As IDbMgr, query As String, valueTag As String, labelTag As String) As String
        Dim dt As DataTable = dbmgr.Read(query)
        If dt.Rows.Count = 0 Then
            Return "[]"
        Else
            Dim lst As New List(Of String)
            For Each dr As DataRow In dt.Rows
                Dim val As String = dr(valueTag).ToString
                Dim lbl As String = dr(labelTag).ToString

                ' Backslashes are doubled before quotes are escaped, so the added backslashes are
                ' not doubled again: O'Neil becomes O\'Neil; line breaks are dropped because they
                ' would end the string literal.
                val = val.Replace("\", "\\").Replace("'", "\'").Replace(vbCr, "").Replace(vbLf, "")
                lbl = lbl.Replace("\", "\\").Replace("'", "\'").Replace(vbCr, "").Replace(vbLf, "")

                ' Rows whose value is empty, including a null one, are left out.
                If val <> "" Then lst.Add(String.Format("{{value:'{0}', label:'{1}'}}", val, lbl))
            Next
            Return "[" & String.Join(",", lst.ToArray) & "]"
        End If
    End Function


    ''' <summary>
    ''' Same naming rule as the desktop DataBindContainer; type names are matched exactly, and a
    ''' null DropDownList value is passed on as Nz's default 0.
    ''' </summary>
    Public Shared Sub DataBindContainer(dr As DataRow, cont As WebControls.WebControl)
        For Each col As DataColumn In dr.Table.Columns
            Dim ctrName As String = "ux" & col.ColumnName.Replace(" ", "_")
            ' A Nothing result means no control has that name, and the column is skipped.
            Dim ctrl As WebControl = cont.FindControl(ctrName)
            If Not ctrl Is Nothing Then
                Select Case ctrl.GetType.Name
                    Case "TextBox"
                        CType(ctrl, TextBox).Text = dr(col).ToString
                    Case "CheckBox"
                        CType(ctrl, CheckBox).Checked = DALRITRO.DbMgr.Scaffhold.Nz(dr(col), False)
                    Case "DropDownList"
                        CType(ctrl, DropDownList).SelectedValue = DALRITRO.DbMgr.Scaffhold.Nz(dr(col))
                End Select
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes the named controls back into dr; TextBox text goes in as is, so an empty box stores
    ''' an empty string, not null.
    ''' </summary>
    Public Shared Sub DataUnBindContainer(dr As DataRow, cont As WebControls.WebControl)
        For Each col As DataColumn In dr.Table.Columns
            Dim ctrName As String = "ux" & col.ColumnName.Replace(" ", "_")
            Dim ctrl As WebControl = cont.FindControl(ctrName)
            If Not ctrl Is Nothing Then
                Try
                    Select Case ctrl.GetType.Name
                        Case "TextBox"
                            dr(col) = CType(ctrl, TextBox).Text
                        Case "CheckBox"
                            dr(col) = DALRITRO.DbMgr.Scaffhold.Nz(CType(ctrl, CheckBox).Checked, DBNull.Value)
                        Case "DropDownList"
                            dr(col) = DALRITRO.DbMgr.Scaffhold.Nz(CType(ctrl, DropDownList).SelectedValue, DBNull.Value)
                    End Select
                Catch ex As Exception
                    Throw
                End Try
            End If
        Next
    End Sub

End Class
End Namespace
