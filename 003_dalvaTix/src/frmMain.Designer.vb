<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits mivaDor.frmModel

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.panelTop = New System.Windows.Forms.Panel
        Me.AlbevanHeader1 = New mivaDor.albevanHeader
        Me.panelFooter = New System.Windows.Forms.Panel
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblStatusDetails = New System.Windows.Forms.Label
        Me.lblInstallFolder = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.btnInstall = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.panelMain = New System.Windows.Forms.Panel
        Me.panelDescription = New System.Windows.Forms.Panel
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.panelDetails = New System.Windows.Forms.Panel
        Me.lblProductName = New System.Windows.Forms.Label
        Me.lblFileSize = New mivaDor.albevanLabel
        Me.lblLastUpdate = New mivaDor.albevanLabel
        Me.lblRequireServer = New System.Windows.Forms.Label
        Me.panelProducts = New System.Windows.Forms.Panel
        Me.lsvProducts = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.lblProductsTitle = New System.Windows.Forms.Label
        Me.panelProductsCommand = New System.Windows.Forms.Panel
        Me.btnCreateProduct = New System.Windows.Forms.Button
        Me.lblEditSelectedProduct = New System.Windows.Forms.LinkLabel
        Me.lblRemoveSelected = New System.Windows.Forms.LinkLabel
        Me.WebClient1 = New System.Net.WebClient
        Me.panelTop.SuspendLayout()
        Me.panelFooter.SuspendLayout()
        Me.panelMain.SuspendLayout()
        Me.panelDescription.SuspendLayout()
        Me.panelDetails.SuspendLayout()
        Me.panelProducts.SuspendLayout()
        Me.panelProductsCommand.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelTop
        '
        Me.panelTop.Controls.Add(Me.AlbevanHeader1)
        Me.panelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTop.Location = New System.Drawing.Point(0, 0)
        Me.panelTop.Name = "panelTop"
        Me.panelTop.Size = New System.Drawing.Size(800, 50)
        '
        'AlbevanHeader1
        '
        Me.AlbevanHeader1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AlbevanHeader1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.AlbevanHeader1.Name = "AlbevanHeader1"
        Me.AlbevanHeader1.Text = "Product packages"
        Me.AlbevanHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panelFooter
        '
        Me.panelFooter.Controls.Add(Me.lblStatus)
        Me.panelFooter.Controls.Add(Me.lblStatusDetails)
        Me.panelFooter.Controls.Add(Me.lblInstallFolder)
        Me.panelFooter.Controls.Add(Me.ProgressBar1)
        Me.panelFooter.Controls.Add(Me.btnInstall)
        Me.panelFooter.Controls.Add(Me.btnClose)
        Me.panelFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelFooter.Location = New System.Drawing.Point(0, 480)
        Me.panelFooter.Name = "panelFooter"
        Me.panelFooter.Size = New System.Drawing.Size(800, 80)
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(12, 8)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(500, 20)
        Me.lblStatus.Text = "Ready"
        '
        'lblStatusDetails
        '
        Me.lblStatusDetails.Location = New System.Drawing.Point(12, 30)
        Me.lblStatusDetails.Name = "lblStatusDetails"
        Me.lblStatusDetails.Size = New System.Drawing.Size(600, 20)
        Me.lblStatusDetails.Text = ""
        '
        'lblInstallFolder
        '
        Me.lblInstallFolder.Location = New System.Drawing.Point(12, 52)
        Me.lblInstallFolder.Name = "lblInstallFolder"
        Me.lblInstallFolder.Size = New System.Drawing.Size(600, 20)
        Me.lblInstallFolder.Text = ""
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(618, 52)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(170, 18)
        '
        'btnInstall
        '
        Me.btnInstall.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInstall.Location = New System.Drawing.Point(602, 8)
        Me.btnInstall.Name = "btnInstall"
        Me.btnInstall.Size = New System.Drawing.Size(90, 28)
        Me.btnInstall.Text = "Install"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(698, 8)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 28)
        Me.btnClose.Text = "Close"
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.panelDescription)
        Me.panelMain.Controls.Add(Me.panelProducts)
        Me.panelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelMain.Location = New System.Drawing.Point(0, 50)
        Me.panelMain.Name = "panelMain"
        Me.panelMain.Size = New System.Drawing.Size(800, 430)
        '
        'panelDescription
        '
        Me.panelDescription.Controls.Add(Me.WebBrowser1)
        Me.panelDescription.Controls.Add(Me.panelDetails)
        Me.panelDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelDescription.Location = New System.Drawing.Point(250, 0)
        Me.panelDescription.Name = "panelDescription"
        Me.panelDescription.Size = New System.Drawing.Size(550, 430)
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Name = "WebBrowser1"
        '
        'panelDetails
        '
        Me.panelDetails.Controls.Add(Me.lblProductName)
        Me.panelDetails.Controls.Add(Me.lblFileSize)
        Me.panelDetails.Controls.Add(Me.lblLastUpdate)
        Me.panelDetails.Controls.Add(Me.lblRequireServer)
        Me.panelDetails.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelDetails.Location = New System.Drawing.Point(0, 0)
        Me.panelDetails.Name = "panelDetails"
        Me.panelDetails.Size = New System.Drawing.Size(550, 100)
        '
        'lblProductName
        '
        Me.lblProductName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblProductName.Location = New System.Drawing.Point(8, 8)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(520, 20)
        Me.lblProductName.Text = "No product selected"
        '
        'lblFileSize
        '
        Me.lblFileSize.Location = New System.Drawing.Point(8, 32)
        Me.lblFileSize.Name = "lblFileSize"
        Me.lblFileSize.Size = New System.Drawing.Size(520, 20)
        Me.lblFileSize.Text = "Size"
        '
        'lblLastUpdate
        '
        Me.lblLastUpdate.Location = New System.Drawing.Point(8, 52)
        Me.lblLastUpdate.Name = "lblLastUpdate"
        Me.lblLastUpdate.Size = New System.Drawing.Size(520, 20)
        Me.lblLastUpdate.Text = "Last update"
        '
        'lblRequireServer
        '
        Me.lblRequireServer.Location = New System.Drawing.Point(8, 72)
        Me.lblRequireServer.Name = "lblRequireServer"
        Me.lblRequireServer.Size = New System.Drawing.Size(520, 20)
        Me.lblRequireServer.Text = "This product requires a server."
        Me.lblRequireServer.Visible = False
        '
        'panelProducts
        '
        Me.panelProducts.Controls.Add(Me.lsvProducts)
        Me.panelProducts.Controls.Add(Me.lblProductsTitle)
        Me.panelProducts.Controls.Add(Me.panelProductsCommand)
        Me.panelProducts.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelProducts.Location = New System.Drawing.Point(0, 0)
        Me.panelProducts.Name = "panelProducts"
        Me.panelProducts.Size = New System.Drawing.Size(250, 430)
        '
        'lsvProducts
        '
        Me.lsvProducts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lsvProducts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsvProducts.FullRowSelect = True
        Me.lsvProducts.HideSelection = False
        Me.lsvProducts.MultiSelect = False
        Me.lsvProducts.Name = "lsvProducts"
        Me.lsvProducts.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Name"
        Me.ColumnHeader1.Width = 220
        '
        'lblProductsTitle
        '
        Me.lblProductsTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblProductsTitle.Name = "lblProductsTitle"
        Me.lblProductsTitle.Size = New System.Drawing.Size(250, 24)
        Me.lblProductsTitle.Text = "Products"
        Me.lblProductsTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panelProductsCommand
        '
        Me.panelProductsCommand.Controls.Add(Me.btnCreateProduct)
        Me.panelProductsCommand.Controls.Add(Me.lblEditSelectedProduct)
        Me.panelProductsCommand.Controls.Add(Me.lblRemoveSelected)
        Me.panelProductsCommand.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelProductsCommand.Location = New System.Drawing.Point(0, 374)
        Me.panelProductsCommand.Name = "panelProductsCommand"
        Me.panelProductsCommand.Size = New System.Drawing.Size(250, 56)
        '
        'btnCreateProduct
        '
        Me.btnCreateProduct.Location = New System.Drawing.Point(8, 4)
        Me.btnCreateProduct.Name = "btnCreateProduct"
        Me.btnCreateProduct.Size = New System.Drawing.Size(120, 26)
        Me.btnCreateProduct.Text = "New product"
        '
        'lblEditSelectedProduct
        '
        Me.lblEditSelectedProduct.Location = New System.Drawing.Point(8, 34)
        Me.lblEditSelectedProduct.Name = "lblEditSelectedProduct"
        Me.lblEditSelectedProduct.Size = New System.Drawing.Size(60, 20)
        Me.lblEditSelectedProduct.Text = "Edit"
        '
        'lblRemoveSelected
        '
        Me.lblRemoveSelected.Location = New System.Drawing.Point(80, 34)
        Me.lblRemoveSelected.Name = "lblRemoveSelected"
        Me.lblRemoveSelected.Size = New System.Drawing.Size(80, 20)
        Me.lblRemoveSelected.Text = "Remove"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Controls.Add(Me.panelMain)
        Me.Controls.Add(Me.panelFooter)
        Me.Controls.Add(Me.panelTop)
        Me.Name = "frmMain"
        Me.Text = "Products"
        Me.panelTop.ResumeLayout(False)
        Me.panelFooter.ResumeLayout(False)
        Me.panelMain.ResumeLayout(False)
        Me.panelDescription.ResumeLayout(False)
        Me.panelDetails.ResumeLayout(False)
        Me.panelProducts.ResumeLayout(False)
        Me.panelProductsCommand.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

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
