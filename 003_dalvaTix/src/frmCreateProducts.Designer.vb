<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreateProducts
    Inherits mivaDor.frmModel

    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents AlbevanHeader1 As mivaDor.albevanHeader
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents panelFooter As System.Windows.Forms.Panel
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents fleZipFile As mivaDor.albevanFileBrowser
    Friend WithEvents lblFile As System.Windows.Forms.Label
    Friend WithEvents txtDownloadURL As System.Windows.Forms.TextBox
    Friend WithEvents lblUrl As System.Windows.Forms.Label
    Friend WithEvents chkRequireServer As System.Windows.Forms.CheckBox
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents txtServerDownloadLink As System.Windows.Forms.TextBox
    Friend WithEvents lblServerDownloadLink As System.Windows.Forms.Label
    Friend WithEvents txtZipName As System.Windows.Forms.TextBox
    Friend WithEvents lblZipName As System.Windows.Forms.Label
    Friend WithEvents txtFileZise As System.Windows.Forms.TextBox
    Friend WithEvents lblFileSize As System.Windows.Forms.Label
    Friend WithEvents grpDescription As System.Windows.Forms.GroupBox
    Friend WithEvents AlbevanHtmlEdit1 As mivaDor.albevanHtmlEdit
    Friend WithEvents grpGeneralInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lblUrlDescription As System.Windows.Forms.Label
    Friend WithEvents txtUrlDescription As System.Windows.Forms.TextBox
End Class
