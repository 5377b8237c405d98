Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents PanelStart As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxAccesLog As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelAccessLog As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxLogout As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxAUM As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelLogout As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelAUM As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxExit As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelExit As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxHelp As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxInfo As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelUploadConfigFromCPU As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelTest As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelImportProfile As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelSerialPort As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxOpen6 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelOpen6 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxOpen5 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelOpen5 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxOpen4 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelOpen4 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxOpen As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelOpenFile As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBoxOpen3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxOpen2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxOpen1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelOpen3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelOpen2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelOpen1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents uxPnlGalileo As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelNewGalileo As System.Windows.Forms.LinkLabel
    Friend WithEvents uxPnlMultiscan As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelNewMultiscan As System.Windows.Forms.LinkLabel
    Friend WithEvents uxTmrSerialPass As System.Windows.Forms.Timer

End Class
