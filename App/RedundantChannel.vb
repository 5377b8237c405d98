' Lets the user pick a redundant partner for the source channel given by SourceChannelMod and
' SourceChannelChan, so the caller must set these fields and IsRelay before the form loads. On
' load it copies every other channel from tab_Channels, fills lookup descriptions, and shows only
' output channels when IsRelay is set or only non-output channels otherwise. Accepting checks the
' choice with VerifyCompatibility and, for an incompatible channel whose Status is neither 0 nor
' 1, asks for confirmation through RedundantChannelAssignment. On success it stores the matching
' tab_Channels row in RedundantChannelDataRow, sets RedundantChannelAction to 1 and returns
' DialogResult OK.
Imports System.Data.SqlClient

Public Class RedundantChannel

    Public IsRelay As Boolean = False
    Public SourceChannelMod As Integer = 0
    Public SourceChannelChan As Integer = 0
    ''' <summary>
    ''' Reset to 0 on every Accept click and set to 1 only when an association is accepted.
    ''' </summary>
    Public RedundantChannelAction As Integer = 0
    ''' <summary>
    ''' Holds the row of tab_Channels itself, not the grid's copied row, so the caller works on the
    ''' configuration data.
    ''' </summary>
    Public RedundantChannelDataRow As DataRow = Nothing

    Private Sub RedundantChannel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Cleared on every load so an earlier choice does not carry over.
        RedundantChannelDataRow = Nothing
        CaricaCanali()


    End Sub

    Private Sub CaricaCanali()

        Dim DVChan As DataView = Nothing
        Dim DtChan As DataTable
        ' ToTable makes a detached copy sorted by module and then channel, so the columns added
        ' below do not touch tab_Channels. For source 5/3 the filter drops only 5/3 and keeps 5/4
        ' and 6/3.
        DtChan = New DataView(CurrentData.DatasetConfig.Tables("tab_Channels"), "(ModAddr <> " & SourceChannelMod & " OR Address <> " & SourceChannelChan & ") ", "ModAddr, Address", DataViewRowState.CurrentRows).ToTable

        DtChan.Columns.Add("DescTipoMod")
        DtChan.Columns.Add("DescProf")
        DtChan.Columns.Add("DescGas")
        DtChan.Columns.Add("DescRiv")
        DtChan.Columns.Add("DescZona")
        DtChan.Columns.Add("ModType")
        DtChan.Columns.Add("Redundant")

        For Each r As DataRow In DtChan.Rows
            ' Each lookup takes the first match, and an empty result makes the (0) index throw, so
            ' every channel's module, module type and zone must exist.
            Dim rowM As DataRow = CurrentData.DatasetConfig.Tables("tab_Moduli").Select("Address=" & r("ModAddr"))(0)

            Dim rowT As DataRow = CurrentData.DatasetConfig.Tables("lkp_TipiMod").Select("IDTipoMod=" & rowM("IDTipoMod"))(0)
            r("ModType") = rowT("ModType")
            r("DescTipoMod") = rowT("DescTipoMod")

            Dim rowZ As DataRow = CurrentData.DatasetConfig.Tables("tab_Zone").Select("IDZona=" & rowM("IDZona"))(0)
            r("DescZona") = rowZ("DescZona")

            ' Profile, gas and detector descriptions are filled only when the id is not zero.
            ' Otherwise the column stays empty.
            If Nz(r("IDProf"), 0) <> 0 Then
                Dim rowProfiles As DataRow = CurrentData.DatasetProfile.Tables("tab_Profiles").Select("IDProf=" & r("IDProf"))(0)
                r("DescProf") = rowProfiles("DescProf")
            End If

            If Nz(r("IDGas"), 0) <> 0 Then
                Dim rowGas As DataRow = CurrentData.DatasetProfile.Tables("lkp_Gas").Select("IDGas=" & r("IDGas"))(0)
                r("DescGas") = rowGas("DescGas")
            End If

            If Nz(r("IDRiv"), 0) <> 0 Then
                Dim rowRiv As DataRow = CurrentData.DatasetProfile.Tables("lkp_Rivelatori").Select("IDRiv=" & r("IDRiv"))(0)
                r("DescRiv") = rowRiv("DescRiv")
            End If

            If Nz(r("RedundantChannelMod"), 0) <> 0 Then
                ' Encodes the existing partner as five digits, for example module 12 channel 4
                ' gives "01204". The Accept handler reads an empty value as no partner.
                r("Redundant") = Format(r("RedundantChannelMod"), "000") & Format(r("RedundantChannelChan"), "00")
            End If

        Next

        If IsRelay Then
            DVChan = New DataView(DtChan, "ModType = 'OUT'", "", DataViewRowState.CurrentRows)
        Else
            DVChan = New DataView(DtChan, "ModType <> 'OUT'", "", DataViewRowState.CurrentRows)

        End If

        ' Only the columns defined on the grid are shown.
        dgv1.AutoGenerateColumns = False
        dgv1.DataSource = DVChan


    End Sub

    Private Sub dgv1_RowPrePaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles dgv1.RowPrePaint
        Dim row As System.Windows.Forms.DataGridViewRow = dgv1.Rows(e.RowIndex)
        If row.DataBoundItem IsNot Nothing Then
            ' DataBoundItem is a DataRowView over the copied table, and its Row decides the
            ' background colour.
            row.DefaultCellStyle.BackColor = GetChannelColor(row.DataBoundItem.Row)
        End If
    End Sub

    Private Sub ButtonRedundantChannelAccept_Click(sender As Object, e As EventArgs) Handles ButtonRedundantChannelAccept.Click
        ' aggiungo il canale ridondante

        Dim MustAssociate As Boolean

        RedundantChannelAction = 0
        If dgv1.CurrentRow Is Nothing Then
            MsgBox(My.Resources.strSelChan, 48)
            Return
        End If


        ' An empty Redundant means the chosen channel has no partner yet. Otherwise the user
        ' confirms, and any answer other than No goes ahead.
        If dgv1.CurrentRow.DataBoundItem("Redundant").ToString() = "" Then
            'This channel has not associated redundant channel
            MustAssociate = True
        Else
            MustAssociate = (MsgBox(My.Resources.strChanAssociated, vbYesNo) <> vbNo)
        End If

        If MustAssociate Then

            ' Verifica compatibilità canali
            Dim AssocChan As DataRowView = dgv1.CurrentRow.DataBoundItem

            ' 0 means compatible, and any other code leads to the Status check below.
            Dim Result As Integer = VerifyCompatibility(AssocChan)

            If Result = 0 Then

                RedundantChannelAction = 1
                MustAssociate = True
            Else

                ' Channels with Status 0 or 1 are accepted even when incompatible. Others need the
                ' assignment dialog, which gets the source as ChannelA and the choice as ChannelB.
                If AssocChan("Status") = 1 OrElse AssocChan("Status") = 0 Then
                    RedundantChannelAction = 1
                    MustAssociate = True
                Else
                    Dim act As New RedundantChannelAssignment
                    Dim dvChan As New DataView(CurrentData.DatasetConfig.Tables("tab_Channels"), "ModAddr = " & SourceChannelMod & " and Address = " & SourceChannelChan, "", DataViewRowState.CurrentRows)
                    act.ChannelA = dvChan(0)
                    act.ChannelB = AssocChan

                    If act.ShowDialog() <> DialogResult.OK Then
                        MustAssociate = False
                    Else
                        MustAssociate = True
                        RedundantChannelAction = 1
                    End If

                End If


            End If

            If MustAssociate Then

                ' The grid shows a copied row, so the real tab_Channels row is looked up by module
                ' and channel address.
                RedundantChannelDataRow = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr=" & dgv1.CurrentRow.DataBoundItem("ModAddr") & " and Address=" & dgv1.CurrentRow.DataBoundItem("Address"))(0)
                ' Setting DialogResult ends the modal dialog with OK.
                DialogResult = DialogResult.OK

            End If

        End If


    End Sub

    ''' <summary>
    ''' Returns the first mismatch found between the chosen channel and the source: 1 for profile, 2
    ''' for gas, 4 for thresholds, overrange, hysteresis, averaging or flag settings, and 5 for
    ''' relay events. It returns 0 only when all of these agree.
    ''' </summary>
    Private Function VerifyCompatibility(chan As DataRowView) As Integer
        ' Verifica compatibilità canali
        Dim SourceChan As DataRow = CurrentData.DatasetConfig.Tables("tab_Channels").Select("ModAddr = " & SourceChannelMod & " and Address = " & SourceChannelChan)(0)

        Dim Result As Integer

        If Nz(chan("IDProf"), 0) <> Nz(SourceChan("IDProf"), 0) Then
            Result = 1
        ElseIf Nz(chan("IDGas"), 0) <> Nz(SourceChan("IDGas"), 0) Then
            Result = 2
        ElseIf Nz(chan("Thr1"), 0) = Nz(SourceChan("Thr1"), 0) And Nz(chan("Thr2"), 0) = Nz(SourceChan("Thr2"), 0) And Nz(chan("Thr3"), 0) = Nz(SourceChan("Thr3"), 0) And
                Nz(chan("Overrange"), 0) = Nz(SourceChan("Overrange"), 0) And Nz(chan("Hysteresis"), 0) = Nz(SourceChan("Hysteresis"), 0) And
                Nz(chan("AveThr1"), 0) = Nz(SourceChan("AveThr1"), 0) And Nz(chan("AveThr2"), 0) = Nz(SourceChan("AveThr2"), 0) And
                Nz(chan("AveThr2"), 0) = Nz(SourceChan("AveThr2"), 0) And Nz(chan("LatchingOverrange"), False) = Nz(SourceChan("LatchingOverrange"), False) And
               Nz(chan("DisableBuzzForThr1"), False) = Nz(SourceChan("DisableBuzzForThr1"), False) Then

            ' Events driving a relay at each channel's address are read in IDEvt order. A
            ' different count, or a different relay module or channel at any position, returns 5.
            Dim rows() As DataRow = CurrentData.DatasetConfig.Tables("tab_Eventi").Select("RelayMod = " & chan("ModAddr") & " and RelayChan = " & chan("Address"), "IDEvt")
            Dim rows2() As DataRow = CurrentData.DatasetConfig.Tables("tab_Eventi").Select("RelayMod = " & SourceChan("ModAddr") & " and RelayChan = " & SourceChan("Address"), "IDEvt")

            If rows.Length <> rows2.Length Then
                Return 5
            End If

            For i As Integer = 0 To rows.Length - 1
                ' verifica relay abbinato 
                If rows(i)("RelayMod") <> rows2(i)("RelayMod") Or rows(i)("RelayChan") <> rows2(i)("RelayChan") Then
                    Return 5
                End If

            Next

            Return 0
        Else
            Result = 4

        End If

        Return Result

    End Function

    Private Sub ButtonRedundantCancel_Click(sender As Object, e As EventArgs) Handles ButtonRedundantCancel.Click

        ' RedundantChannelDataRow stays Nothing here, because it is set only on the path that
        ' returns OK.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub
End Class
