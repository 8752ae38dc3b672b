<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreateProducts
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
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.panelMain = New System.Windows.Forms.Panel
        Me.grpDescription = New System.Windows.Forms.GroupBox
        Me.AlbevanHtmlEdit1 = New mivaDor.albevanHtmlEdit
        Me.lblDescription = New System.Windows.Forms.Label
        Me.grpGeneralInfo = New System.Windows.Forms.GroupBox
        Me.lblProductName = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblFile = New System.Windows.Forms.Label
        Me.fleZipFile = New mivaDor.albevanFileBrowser
        Me.lblUrl = New System.Windows.Forms.Label
        Me.txtDownloadURL = New System.Windows.Forms.TextBox
        Me.chkRequireServer = New System.Windows.Forms.CheckBox
        Me.lblServerDownloadLink = New System.Windows.Forms.Label
        Me.txtServerDownloadLink = New System.Windows.Forms.TextBox
        Me.lblZipName = New System.Windows.Forms.Label
        Me.txtZipName = New System.Windows.Forms.TextBox
        Me.lblFileSize = New System.Windows.Forms.Label
        Me.txtFileZise = New System.Windows.Forms.TextBox
        Me.lblUrlDescription = New System.Windows.Forms.Label
        Me.txtUrlDescription = New System.Windows.Forms.TextBox
        Me.panelTop.SuspendLayout()
        Me.panelFooter.SuspendLayout()
        Me.panelMain.SuspendLayout()
        Me.grpDescription.SuspendLayout()
        Me.grpGeneralInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelTop
        '
        Me.panelTop.Controls.Add(Me.AlbevanHeader1)
        Me.panelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTop.Location = New System.Drawing.Point(0, 0)
        Me.panelTop.Name = "panelTop"
        Me.panelTop.Size = New System.Drawing.Size(640, 50)
        '
        'AlbevanHeader1
        '
        Me.AlbevanHeader1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AlbevanHeader1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.AlbevanHeader1.Name = "AlbevanHeader1"
        Me.AlbevanHeader1.Text = "Product"
        Me.AlbevanHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panelFooter
        '
        Me.panelFooter.Controls.Add(Me.btnSave)
        Me.panelFooter.Controls.Add(Me.btnClose)
        Me.panelFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelFooter.Location = New System.Drawing.Point(0, 550)
        Me.panelFooter.Name = "panelFooter"
        Me.panelFooter.Size = New System.Drawing.Size(640, 50)
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(442, 11)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 28)
        Me.btnSave.Text = "Save"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(538, 11)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 28)
        Me.btnClose.Text = "Close"
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.grpDescription)
        Me.panelMain.Controls.Add(Me.grpGeneralInfo)
        Me.panelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelMain.Location = New System.Drawing.Point(0, 50)
        Me.panelMain.Name = "panelMain"
        Me.panelMain.Size = New System.Drawing.Size(640, 500)
        '
        'grpDescription
        '
        Me.grpDescription.Controls.Add(Me.AlbevanHtmlEdit1)
        Me.grpDescription.Controls.Add(Me.lblDescription)
        Me.grpDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpDescription.Location = New System.Drawing.Point(0, 240)
        Me.grpDescription.Name = "grpDescription"
        Me.grpDescription.Size = New System.Drawing.Size(640, 260)
        Me.grpDescription.Text = "Description"
        '
        'AlbevanHtmlEdit1
        '
        Me.AlbevanHtmlEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AlbevanHtmlEdit1.Name = "AlbevanHtmlEdit1"
        '
        'lblDescription
        '
        Me.lblDescription.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(640, 20)
        Me.lblDescription.Text = "Description of the product (HTML)"
        '
        'grpGeneralInfo
        '
        Me.grpGeneralInfo.Controls.Add(Me.lblProductName)
        Me.grpGeneralInfo.Controls.Add(Me.txtName)
        Me.grpGeneralInfo.Controls.Add(Me.lblFile)
        Me.grpGeneralInfo.Controls.Add(Me.fleZipFile)
        Me.grpGeneralInfo.Controls.Add(Me.lblUrl)
        Me.grpGeneralInfo.Controls.Add(Me.txtDownloadURL)
        Me.grpGeneralInfo.Controls.Add(Me.chkRequireServer)
        Me.grpGeneralInfo.Controls.Add(Me.lblServerDownloadLink)
        Me.grpGeneralInfo.Controls.Add(Me.txtServerDownloadLink)
        Me.grpGeneralInfo.Controls.Add(Me.lblZipName)
        Me.grpGeneralInfo.Controls.Add(Me.txtZipName)
        Me.grpGeneralInfo.Controls.Add(Me.lblFileSize)
        Me.grpGeneralInfo.Controls.Add(Me.txtFileZise)
        Me.grpGeneralInfo.Controls.Add(Me.lblUrlDescription)
        Me.grpGeneralInfo.Controls.Add(Me.txtUrlDescription)
        Me.grpGeneralInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpGeneralInfo.Location = New System.Drawing.Point(0, 0)
        Me.grpGeneralInfo.Name = "grpGeneralInfo"
        Me.grpGeneralInfo.Size = New System.Drawing.Size(640, 240)
        Me.grpGeneralInfo.Text = "General information"
        '
        'lblProductName
        '
        Me.lblProductName.Location = New System.Drawing.Point(12, 25)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(150, 20)
        Me.lblProductName.Text = "Name"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(170, 22)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(420, 20)
        '
        'lblFile
        '
        Me.lblFile.Location = New System.Drawing.Point(12, 51)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(150, 20)
        Me.lblFile.Text = "Zip file"
        '
        'fleZipFile
        '
        Me.fleZipFile.Location = New System.Drawing.Point(170, 48)
        Me.fleZipFile.Name = "fleZipFile"
        Me.fleZipFile.Size = New System.Drawing.Size(420, 23)
        '
        'lblUrl
        '
        Me.lblUrl.Location = New System.Drawing.Point(12, 77)
        Me.lblUrl.Name = "lblUrl"
        Me.lblUrl.Size = New System.Drawing.Size(150, 20)
        Me.lblUrl.Text = "Download URL"
        '
        'txtDownloadURL
        '
        Me.txtDownloadURL.Location = New System.Drawing.Point(170, 74)
        Me.txtDownloadURL.Name = "txtDownloadURL"
        Me.txtDownloadURL.Size = New System.Drawing.Size(420, 20)
        '
        'chkRequireServer
        '
        Me.chkRequireServer.Location = New System.Drawing.Point(170, 100)
        Me.chkRequireServer.Name = "chkRequireServer"
        Me.chkRequireServer.Size = New System.Drawing.Size(420, 20)
        Me.chkRequireServer.Text = "The product requires a server"
        '
        'lblServerDownloadLink
        '
        Me.lblServerDownloadLink.Location = New System.Drawing.Point(12, 129)
        Me.lblServerDownloadLink.Name = "lblServerDownloadLink"
        Me.lblServerDownloadLink.Size = New System.Drawing.Size(150, 20)
        Me.lblServerDownloadLink.Text = "Server download link"
        '
        'txtServerDownloadLink
        '
        Me.txtServerDownloadLink.Location = New System.Drawing.Point(170, 126)
        Me.txtServerDownloadLink.Name = "txtServerDownloadLink"
        Me.txtServerDownloadLink.Size = New System.Drawing.Size(420, 20)
        '
        'lblZipName
        '
        Me.lblZipName.Location = New System.Drawing.Point(12, 155)
        Me.lblZipName.Name = "lblZipName"
        Me.lblZipName.Size = New System.Drawing.Size(150, 20)
        Me.lblZipName.Text = "Zip name"
        '
        'txtZipName
        '
        Me.txtZipName.Location = New System.Drawing.Point(170, 152)
        Me.txtZipName.Name = "txtZipName"
        Me.txtZipName.Size = New System.Drawing.Size(420, 20)
        '
        'lblFileSize
        '
        Me.lblFileSize.Location = New System.Drawing.Point(12, 181)
        Me.lblFileSize.Name = "lblFileSize"
        Me.lblFileSize.Size = New System.Drawing.Size(150, 20)
        Me.lblFileSize.Text = "Size"
        '
        'txtFileZise
        '
        Me.txtFileZise.Location = New System.Drawing.Point(170, 178)
        Me.txtFileZise.Name = "txtFileZise"
        Me.txtFileZise.Size = New System.Drawing.Size(420, 20)
        '
        'lblUrlDescription
        '
        Me.lblUrlDescription.Location = New System.Drawing.Point(12, 207)
        Me.lblUrlDescription.Name = "lblUrlDescription"
        Me.lblUrlDescription.Size = New System.Drawing.Size(150, 20)
        Me.lblUrlDescription.Text = "Description URL"
        '
        'txtUrlDescription
        '
        Me.txtUrlDescription.Location = New System.Drawing.Point(170, 204)
        Me.txtUrlDescription.Name = "txtUrlDescription"
        Me.txtUrlDescription.Size = New System.Drawing.Size(420, 20)
        '
        'frmCreateProducts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 600)
        Me.Controls.Add(Me.panelMain)
        Me.Controls.Add(Me.panelFooter)
        Me.Controls.Add(Me.panelTop)
        Me.Name = "frmCreateProducts"
        Me.Text = "Product"
        Me.panelTop.ResumeLayout(False)
        Me.panelFooter.ResumeLayout(False)
        Me.panelMain.ResumeLayout(False)
        Me.grpDescription.ResumeLayout(False)
        Me.grpDescription.PerformLayout()
        Me.grpGeneralInfo.ResumeLayout(False)
        Me.grpGeneralInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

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
