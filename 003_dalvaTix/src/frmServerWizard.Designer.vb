<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmServerWizard
    Inherits mivaDor.frmModel 

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents AlbevanHeader1 As mivaDor.albevanHeader
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents lblQuestion1 As System.Windows.Forms.Label
    Friend WithEvents panelFooter As System.Windows.Forms.Panel
    Friend WithEvents radDunno As System.Windows.Forms.RadioButton
    Friend WithEvents radYesMySQL As System.Windows.Forms.RadioButton
    Friend WithEvents radNoMySQLSERVER As System.Windows.Forms.RadioButton
    Friend WithEvents panelQuestion1 As System.Windows.Forms.Panel

End Class
