''' <summary>
''' Lets the user pick one of three radio-button options and turns that choice into an integer code,
''' which callers read from the public configType field after the dialog closes. Each option's
''' CheckedChanged handler refreshes the description box and shows only that option's picture. The
''' OK handler maps the checked option to its code and sets DialogResult. Callers should trust
''' configType only when the dialog returns OK, because Cancel leaves the field as it was.
''' </summary>
Public Class selectConfigTypeWnd

    ''' <summary>
    ''' Starts at 100, the same code the first option yields, so the field holds a valid code even
    ''' before OK is pressed; it keeps its prior value if no option is checked.
    ''' </summary>
    Public configType As Integer = 100

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Options are tested in order and the first checked one wins: the first option gives 100,
        ' the second 50 and the third 60.
        If RadioButtonGalileo.Checked Then
            configType = 100
        ElseIf RadioButtonGalileo8.Checked Then
            configType = 50
        ElseIf RadioButtonGalileo32.Checked Then
            configType = 60
        End If
        ' DialogResult is what a ShowDialog caller receives to tell OK from Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' configType is not reset here, so after Cancel it still holds whatever value it last had,
        ' 100 by default.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub RadioButtonGalileo_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonGalileo.CheckedChanged
        ' CheckedChanged fires when a button is unchecked as well as checked, so this guard lets
        ' only the newly checked option rewrite the panel.
        If RadioButtonGalileo.Checked Then
            GroupBoxDescription.Text = "Galileo"
            ' The first assignment replaces any earlier description, and each later line is
            ' appended after vbCrLf, giving seven lines in the label.
            LabelDescription.Text = "Short description for Galileo Multisystem"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem"
            ' Exactly one picture stays visible, the one matching the checked option; the other
            ' two handlers follow the same pattern.
            PictureBoxGalileo.Visible = True
            PictureBoxGalileo8.Visible = False
            PictureBoxGalileo32.Visible = False
        End If
    End Sub

    Private Sub RadioButtonGalileo8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonGalileo8.CheckedChanged
        If RadioButtonGalileo8.Checked Then
            GroupBoxDescription.Text = "Galileo 8"
            LabelDescription.Text = "Short description for Galileo Multisystem 8"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem 8"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem 8"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem 8"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem 8"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem 8"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem 8"
            PictureBoxGalileo.Visible = False
            PictureBoxGalileo8.Visible = True
            PictureBoxGalileo32.Visible = False
        End If
    End Sub

    Private Sub RadioButtonGalileo32_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonGalileo32.CheckedChanged
        If RadioButtonGalileo32.Checked Then
            GroupBoxDescription.Text = "Galileo 32"
            LabelDescription.Text = "Short description for Galileo Multisystem 32"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem 32"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem 32"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem 32"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem 32"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem 32"
            LabelDescription.Text &= vbCrLf & "Short description for Galileo Multisystem 32"
            PictureBoxGalileo.Visible = False
            PictureBoxGalileo8.Visible = False
            PictureBoxGalileo32.Visible = True
        End If
    End Sub

    Private Sub selectConfigTypeWnd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
