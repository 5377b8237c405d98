' Shows the configuration record's descriptive fields in text boxes and a picture of the control
' panel model. SyncBindings points the shared binding source at the current configuration table,
' rebinds each text box to one column of it, and picks the image from the text of
' TipoCentrale("DescTipoCent").
Imports GaldalorCommon.ConfigCntrl

Public Class PageSystemInfo

    Sub New()
        InitializeComponent()
    End Sub

    Public Sub SyncBindings()
        ' The source is reassigned on each call so the controls follow whatever dataset
        ' CurrentData holds at that moment.
        bsConfig.DataSource = CurrentData.DatasetConfig.Tables("tab_Centrale")

        ' Clearing first lets SyncBindings run again without adding a second Text binding to the
        ' same control, which Windows Forms rejects.
        Distributor.DataBindings.Clear()
        ContactDetails.DataBindings.Clear()
        PanelType.DataBindings.Clear()
        SN.DataBindings.Clear()
        Company.DataBindings.Clear()
        Plant.DataBindings.Clear()
        PlantContactDetails.DataBindings.Clear()
        Resp.DataBindings.Clear()
        RespContactDetails.DataBindings.Clear()

        ' The True argument enables formatting, so column values are converted to display text.
        Distributor.DataBindings.Add(New Binding("Text", bsConfig, "Distributor", True))
        ContactDetails.DataBindings.Add(New Binding("Text", bsConfig, "ContactDetails", True))
        PanelType.DataBindings.Add(New Binding("Text", bsConfig, "PanelType", True))
        SN.DataBindings.Add(New Binding("Text", bsConfig, "SN", True))
        Company.DataBindings.Add(New Binding("Text", bsConfig, "Company", True))
        Plant.DataBindings.Add(New Binding("Text", bsConfig, "Plant", True))
        PlantContactDetails.DataBindings.Add(New Binding("Text", bsConfig, "PlantContactDetails", True))
        Resp.DataBindings.Add(New Binding("Text", bsConfig, "Resp", True))
        RespContactDetails.DataBindings.Add(New Binding("Text", bsConfig, "RespContactDetails", True))

        ' Cases are tested in order, so the "8" models must come before the general "Multiscan"
        ' test: "Multiscan++ 8" matches the first case and never reaches the second. Any unmatched
        ' description gets the mini image.
        Select Case True
            Case TipoCentrale("DescTipoCent").ToString.Contains("Multiscan++ 8"), TipoCentrale("DescTipoCent").ToString.Contains("Multiscan Park 8")
                uxImgCentrale.Image = My.Resources.multiscan8
            Case TipoCentrale("DescTipoCent").ToString.Contains("Multiscan")
                uxImgCentrale.Image = My.Resources.multiscan
            Case TipoCentrale("DescTipoCent").ToString.Contains("Multisystem")
                uxImgCentrale.Image = My.Resources.galdalor
            Case TipoCentrale("DescTipoCent").ToString.Contains("PL4")
                uxImgCentrale.Image = My.Resources.PL4_D
            Case Else
                uxImgCentrale.Image = My.Resources.mini
        End Select

    End Sub

    Private Sub RichTextBoxMirozaDetail_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles RichTextBoxMirozaDetail.LinkClicked
        ' The link text goes to the shell, which opens it with the system's default handler.
        Process.Start(e.LinkText)
    End Sub

End Class
