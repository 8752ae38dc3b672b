<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits mivaDor.frmModel

    Private components As System.ComponentModel.IContainer

    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents panelFooter As System.Windows.Forms.Panel
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents AlbevanHeader1 As mivaDor.albevanHeader
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnInstall As System.Windows.Forms.Button
    Friend WithEvents lblProductsTitle As System.Windows.Forms.Label
    Friend WithEvents panelProducts As System.Windows.Forms.Panel
    Friend WithEvents panelDescription As System.Windows.Forms.Panel
    Friend WithEvents panelDetails As System.Windows.Forms.Panel
    Friend WithEvents lsvProducts As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnCreateProduct As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents lblFileSize As mivaDor.albevanLabel
    Friend WithEvents lblLastUpdate As mivaDor.albevanLabel
    Friend WithEvents lblRequireServer As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblStatusDetails As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents WebClient1 As System.Net.WebClient
    Friend WithEvents panelProductsCommand As System.Windows.Forms.Panel
    Friend WithEvents lblEditSelectedProduct As System.Windows.Forms.LinkLabel
    Friend WithEvents lblInstallFolder As System.Windows.Forms.Label
    Friend WithEvents lblRemoveSelected As System.Windows.Forms.LinkLabel

End Class
