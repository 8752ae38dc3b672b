<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanDocumentView
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents PanelDocMenu As System.Windows.Forms.Panel
    Friend WithEvents btnFullScreen As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnSaveAs As System.Windows.Forms.Button
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents btnViewTwoPage As System.Windows.Forms.Button
    Friend WithEvents btnViewContinue As System.Windows.Forms.Button
    Friend WithEvents btnViewSingle As System.Windows.Forms.Button
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents btnRotationRight As System.Windows.Forms.Button
    Friend WithEvents btnRotationLeft As System.Windows.Forms.Button
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents btnZoomByPage As System.Windows.Forms.Button
    Friend WithEvents btnZoomByWidth As System.Windows.Forms.Button
    Friend WithEvents btnZoomOut As System.Windows.Forms.Button
    Friend WithEvents btnZoomIn As System.Windows.Forms.Button
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents btnLast As System.Windows.Forms.Button
    Friend WithEvents btnFirst As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ContextDoc As System.Windows.Forms.ContextMenu
    Friend WithEvents MCItemDocRemovePage As System.Windows.Forms.MenuItem
    Friend WithEvents MCItemDocZoom As System.Windows.Forms.MenuItem
    Friend WithEvents MCItemDocZoom25 As System.Windows.Forms.MenuItem
    Friend WithEvents MCItemDocZoom50 As System.Windows.Forms.MenuItem
    Friend WithEvents MCItemDocZoom75 As System.Windows.Forms.MenuItem
    Friend WithEvents MCItemDocZoom100 As System.Windows.Forms.MenuItem
    Friend WithEvents MCItemDocZoom200 As System.Windows.Forms.MenuItem
    Friend WithEvents MCItemDocZoom300 As System.Windows.Forms.MenuItem
    Friend WithEvents MCItemDocZoom400 As System.Windows.Forms.MenuItem
    Friend WithEvents MCItemDocZoom500 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MCItemDocSaveAs As System.Windows.Forms.MenuItem
    Friend WithEvents MCItemDocPrint As System.Windows.Forms.MenuItem
    Friend WithEvents DocView As System.Windows.Forms.WebBrowser
    Friend WithEvents btnEmailMode As System.Windows.Forms.Button
End Class
