<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanDocumentView
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.panelTop = New System.Windows.Forms.Panel
        Me.PanelDocMenu = New System.Windows.Forms.Panel
        Me.btnFullScreen = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnSaveAs = New System.Windows.Forms.Button
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.btnViewTwoPage = New System.Windows.Forms.Button
        Me.btnViewContinue = New System.Windows.Forms.Button
        Me.btnViewSingle = New System.Windows.Forms.Button
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.btnRotationRight = New System.Windows.Forms.Button
        Me.btnRotationLeft = New System.Windows.Forms.Button
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.btnZoomByPage = New System.Windows.Forms.Button
        Me.btnZoomByWidth = New System.Windows.Forms.Button
        Me.btnZoomOut = New System.Windows.Forms.Button
        Me.btnZoomIn = New System.Windows.Forms.Button
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.btnLast = New System.Windows.Forms.Button
        Me.btnFirst = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnPrevious = New System.Windows.Forms.Button
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.btnEmailMode = New System.Windows.Forms.Button
        Me.panelMain = New System.Windows.Forms.Panel
        Me.DocView = New System.Windows.Forms.WebBrowser
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextDoc = New System.Windows.Forms.ContextMenu
        Me.MCItemDocRemovePage = New System.Windows.Forms.MenuItem
        Me.MCItemDocZoom = New System.Windows.Forms.MenuItem
        Me.MCItemDocZoom25 = New System.Windows.Forms.MenuItem
        Me.MCItemDocZoom50 = New System.Windows.Forms.MenuItem
        Me.MCItemDocZoom75 = New System.Windows.Forms.MenuItem
        Me.MCItemDocZoom100 = New System.Windows.Forms.MenuItem
        Me.MCItemDocZoom200 = New System.Windows.Forms.MenuItem
        Me.MCItemDocZoom300 = New System.Windows.Forms.MenuItem
        Me.MCItemDocZoom400 = New System.Windows.Forms.MenuItem
        Me.MCItemDocZoom500 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MCItemDocSaveAs = New System.Windows.Forms.MenuItem
        Me.MCItemDocPrint = New System.Windows.Forms.MenuItem
        Me.panelTop.SuspendLayout()
        Me.PanelDocMenu.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelTop
        '
        Me.panelTop.Controls.Add(Me.PanelDocMenu)
        Me.panelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTop.Location = New System.Drawing.Point(0, 0)
        Me.panelTop.Name = "panelTop"
        Me.panelTop.Size = New System.Drawing.Size(1000, 30)
        '
        'PanelDocMenu
        '
        Me.PanelDocMenu.Controls.Add(Me.btnEmailMode)
        Me.PanelDocMenu.Controls.Add(Me.PictureBox9)
        Me.PanelDocMenu.Controls.Add(Me.PictureBox10)
        Me.PanelDocMenu.Controls.Add(Me.btnPrevious)
        Me.PanelDocMenu.Controls.Add(Me.btnNext)
        Me.PanelDocMenu.Controls.Add(Me.btnFirst)
        Me.PanelDocMenu.Controls.Add(Me.btnLast)
        Me.PanelDocMenu.Controls.Add(Me.PictureBox14)
        Me.PanelDocMenu.Controls.Add(Me.btnZoomIn)
        Me.PanelDocMenu.Controls.Add(Me.btnZoomOut)
        Me.PanelDocMenu.Controls.Add(Me.btnZoomByWidth)
        Me.PanelDocMenu.Controls.Add(Me.btnZoomByPage)
        Me.PanelDocMenu.Controls.Add(Me.PictureBox13)
        Me.PanelDocMenu.Controls.Add(Me.btnRotationLeft)
        Me.PanelDocMenu.Controls.Add(Me.btnRotationRight)
        Me.PanelDocMenu.Controls.Add(Me.PictureBox11)
        Me.PanelDocMenu.Controls.Add(Me.btnViewSingle)
        Me.PanelDocMenu.Controls.Add(Me.btnViewContinue)
        Me.PanelDocMenu.Controls.Add(Me.btnViewTwoPage)
        Me.PanelDocMenu.Controls.Add(Me.PictureBox12)
        Me.PanelDocMenu.Controls.Add(Me.btnSaveAs)
        Me.PanelDocMenu.Controls.Add(Me.btnPrint)
        Me.PanelDocMenu.Controls.Add(Me.btnFullScreen)
        Me.PanelDocMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDocMenu.Location = New System.Drawing.Point(0, 0)
        Me.PanelDocMenu.Name = "PanelDocMenu"
        Me.PanelDocMenu.Size = New System.Drawing.Size(1000, 30)
        '
        'btnFullScreen
        '
        Me.btnFullScreen.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnFullScreen.Name = "btnFullScreen"
        Me.btnFullScreen.Size = New System.Drawing.Size(52, 30)
        Me.btnFullScreen.Text = "Full"
        Me.ToolTip.SetToolTip(Me.btnFullScreen, "Full screen")
        '
        'btnPrint
        '
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(52, 30)
        Me.btnPrint.Text = "Print"
        Me.ToolTip.SetToolTip(Me.btnPrint, "Print the document")
        '
        'btnSaveAs
        '
        Me.btnSaveAs.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnSaveAs.Name = "btnSaveAs"
        Me.btnSaveAs.Size = New System.Drawing.Size(52, 30)
        Me.btnSaveAs.Text = "Save"
        Me.ToolTip.SetToolTip(Me.btnSaveAs, "Save the document as")
        '
        'PictureBox12
        '
        Me.PictureBox12.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(10, 30)
        '
        'btnViewTwoPage
        '
        Me.btnViewTwoPage.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnViewTwoPage.Name = "btnViewTwoPage"
        Me.btnViewTwoPage.Size = New System.Drawing.Size(52, 30)
        Me.btnViewTwoPage.Text = "2 pages"
        Me.ToolTip.SetToolTip(Me.btnViewTwoPage, "Two pages side by side")
        '
        'btnViewContinue
        '
        Me.btnViewContinue.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnViewContinue.Name = "btnViewContinue"
        Me.btnViewContinue.Size = New System.Drawing.Size(52, 30)
        Me.btnViewContinue.Text = "Scroll"
        Me.ToolTip.SetToolTip(Me.btnViewContinue, "Continuous pages")
        '
        'btnViewSingle
        '
        Me.btnViewSingle.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnViewSingle.Name = "btnViewSingle"
        Me.btnViewSingle.Size = New System.Drawing.Size(52, 30)
        Me.btnViewSingle.Text = "Single"
        Me.ToolTip.SetToolTip(Me.btnViewSingle, "Single page")
        '
        'PictureBox11
        '
        Me.PictureBox11.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(10, 30)
        '
        'btnRotationRight
        '
        Me.btnRotationRight.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnRotationRight.Name = "btnRotationRight"
        Me.btnRotationRight.Size = New System.Drawing.Size(52, 30)
        Me.btnRotationRight.Text = "Rot. R"
        Me.ToolTip.SetToolTip(Me.btnRotationRight, "Rotate right")
        '
        'btnRotationLeft
        '
        Me.btnRotationLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnRotationLeft.Name = "btnRotationLeft"
        Me.btnRotationLeft.Size = New System.Drawing.Size(52, 30)
        Me.btnRotationLeft.Text = "Rot. L"
        Me.ToolTip.SetToolTip(Me.btnRotationLeft, "Rotate left")
        '
        'PictureBox13
        '
        Me.PictureBox13.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(10, 30)
        '
        'btnZoomByPage
        '
        Me.btnZoomByPage.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnZoomByPage.Name = "btnZoomByPage"
        Me.btnZoomByPage.Size = New System.Drawing.Size(52, 30)
        Me.btnZoomByPage.Text = "Page"
        Me.ToolTip.SetToolTip(Me.btnZoomByPage, "Zoom to the page")
        '
        'btnZoomByWidth
        '
        Me.btnZoomByWidth.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnZoomByWidth.Name = "btnZoomByWidth"
        Me.btnZoomByWidth.Size = New System.Drawing.Size(52, 30)
        Me.btnZoomByWidth.Text = "Width"
        Me.ToolTip.SetToolTip(Me.btnZoomByWidth, "Zoom to the width")
        '
        'btnZoomOut
        '
        Me.btnZoomOut.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnZoomOut.Name = "btnZoomOut"
        Me.btnZoomOut.Size = New System.Drawing.Size(52, 30)
        Me.btnZoomOut.Text = "Zoom-"
        Me.ToolTip.SetToolTip(Me.btnZoomOut, "Zoom out")
        '
        'btnZoomIn
        '
        Me.btnZoomIn.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnZoomIn.Name = "btnZoomIn"
        Me.btnZoomIn.Size = New System.Drawing.Size(52, 30)
        Me.btnZoomIn.Text = "Zoom+"
        Me.ToolTip.SetToolTip(Me.btnZoomIn, "Zoom in")
        '
        'PictureBox14
        '
        Me.PictureBox14.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(10, 30)
        '
        'btnLast
        '
        Me.btnLast.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(52, 30)
        Me.btnLast.Text = "Last"
        Me.ToolTip.SetToolTip(Me.btnLast, "Last page")
        '
        'btnFirst
        '
        Me.btnFirst.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(52, 30)
        Me.btnFirst.Text = "First"
        Me.ToolTip.SetToolTip(Me.btnFirst, "First page")
        '
        'btnNext
        '
        Me.btnNext.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(52, 30)
        Me.btnNext.Text = "Next"
        Me.ToolTip.SetToolTip(Me.btnNext, "Next page")
        '
        'btnPrevious
        '
        Me.btnPrevious.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(52, 30)
        Me.btnPrevious.Text = "Prev."
        Me.ToolTip.SetToolTip(Me.btnPrevious, "Previous page")
        '
        'PictureBox10
        '
        Me.PictureBox10.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(10, 30)
        '
        'PictureBox9
        '
        Me.PictureBox9.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(10, 30)
        '
        'btnEmailMode
        '
        Me.btnEmailMode.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnEmailMode.Name = "btnEmailMode"
        Me.btnEmailMode.Size = New System.Drawing.Size(52, 30)
        Me.btnEmailMode.Text = "E-mail"
        Me.ToolTip.SetToolTip(Me.btnEmailMode, "Send by e-mail")
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.DocView)
        Me.panelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelMain.Location = New System.Drawing.Point(0, 30)
        Me.panelMain.Name = "panelMain"
        Me.panelMain.Size = New System.Drawing.Size(1000, 570)
        '
        'DocView
        '
        Me.DocView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocView.Name = "DocView"
        '
        'ContextDoc
        '
        Me.ContextDoc.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MCItemDocRemovePage, Me.MCItemDocZoom, Me.MenuItem11, Me.MCItemDocSaveAs, Me.MCItemDocPrint})
        '
        'MCItemDocRemovePage
        '
        Me.MCItemDocRemovePage.Index = 0
        Me.MCItemDocRemovePage.Text = "Remove page"
        '
        'MCItemDocZoom
        '
        Me.MCItemDocZoom.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MCItemDocZoom25, Me.MCItemDocZoom50, Me.MCItemDocZoom75, Me.MCItemDocZoom100, Me.MCItemDocZoom200, Me.MCItemDocZoom300, Me.MCItemDocZoom400, Me.MCItemDocZoom500})
        Me.MCItemDocZoom.Index = 1
        Me.MCItemDocZoom.Text = "Zoom"
        '
        'MCItemDocZoom25
        '
        Me.MCItemDocZoom25.Index = 0
        Me.MCItemDocZoom25.Text = "25%"
        '
        'MCItemDocZoom50
        '
        Me.MCItemDocZoom50.Index = 1
        Me.MCItemDocZoom50.Text = "50%"
        '
        'MCItemDocZoom75
        '
        Me.MCItemDocZoom75.Index = 2
        Me.MCItemDocZoom75.Text = "75%"
        '
        'MCItemDocZoom100
        '
        Me.MCItemDocZoom100.Index = 3
        Me.MCItemDocZoom100.Text = "100%"
        '
        'MCItemDocZoom200
        '
        Me.MCItemDocZoom200.Index = 4
        Me.MCItemDocZoom200.Text = "200%"
        '
        'MCItemDocZoom300
        '
        Me.MCItemDocZoom300.Index = 5
        Me.MCItemDocZoom300.Text = "300%"
        '
        'MCItemDocZoom400
        '
        Me.MCItemDocZoom400.Index = 6
        Me.MCItemDocZoom400.Text = "400%"
        '
        'MCItemDocZoom500
        '
        Me.MCItemDocZoom500.Index = 7
        Me.MCItemDocZoom500.Text = "500%"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 2
        Me.MenuItem11.Text = "-"
        '
        'MCItemDocSaveAs
        '
        Me.MCItemDocSaveAs.Index = 3
        Me.MCItemDocSaveAs.Text = "Save as..."
        '
        'MCItemDocPrint
        '
        Me.MCItemDocPrint.Index = 4
        Me.MCItemDocPrint.Text = "Print..."
        '
        'albevanDocumentView
        '
        Me.ContextMenu = Me.ContextDoc
        Me.Controls.Add(Me.panelMain)
        Me.Controls.Add(Me.panelTop)
        Me.Name = "albevanDocumentView"
        Me.Size = New System.Drawing.Size(1000, 600)
        Me.panelTop.ResumeLayout(False)
        Me.PanelDocMenu.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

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
