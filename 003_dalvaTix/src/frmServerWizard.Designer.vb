<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmServerWizard
    Inherits mivaDor.frmModel 

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.panelTop = New System.Windows.Forms.Panel
        Me.AlbevanHeader1 = New mivaDor.albevanHeader
        Me.panelFooter = New System.Windows.Forms.Panel
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.panelMain = New System.Windows.Forms.Panel
        Me.panelQuestion1 = New System.Windows.Forms.Panel
        Me.lblQuestion1 = New System.Windows.Forms.Label
        Me.radYesMySQL = New System.Windows.Forms.RadioButton
        Me.radNoMySQLSERVER = New System.Windows.Forms.RadioButton
        Me.radDunno = New System.Windows.Forms.RadioButton
        Me.panelTop.SuspendLayout()
        Me.panelFooter.SuspendLayout()
        Me.panelMain.SuspendLayout()
        Me.panelQuestion1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelTop
        '
        Me.panelTop.Controls.Add(Me.AlbevanHeader1)
        Me.panelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelTop.Location = New System.Drawing.Point(0, 0)
        Me.panelTop.Name = "panelTop"
        Me.panelTop.Size = New System.Drawing.Size(480, 50)
        '
        'AlbevanHeader1
        '
        Me.AlbevanHeader1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AlbevanHeader1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.AlbevanHeader1.Name = "AlbevanHeader1"
        Me.AlbevanHeader1.Text = "Server"
        Me.AlbevanHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panelFooter
        '
        Me.panelFooter.Controls.Add(Me.btnApply)
        Me.panelFooter.Controls.Add(Me.btnCancel)
        Me.panelFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelFooter.Location = New System.Drawing.Point(0, 250)
        Me.panelFooter.Name = "panelFooter"
        Me.panelFooter.Size = New System.Drawing.Size(480, 50)
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply.Location = New System.Drawing.Point(282, 11)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(90, 28)
        Me.btnApply.Text = "Apply"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(378, 11)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 28)
        Me.btnCancel.Text = "Cancel"
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.panelQuestion1)
        Me.panelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelMain.Location = New System.Drawing.Point(0, 50)
        Me.panelMain.Name = "panelMain"
        Me.panelMain.Size = New System.Drawing.Size(480, 200)
        '
        'panelQuestion1
        '
        Me.panelQuestion1.Controls.Add(Me.lblQuestion1)
        Me.panelQuestion1.Controls.Add(Me.radYesMySQL)
        Me.panelQuestion1.Controls.Add(Me.radNoMySQLSERVER)
        Me.panelQuestion1.Controls.Add(Me.radDunno)
        Me.panelQuestion1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelQuestion1.Name = "panelQuestion1"
        '
        'lblQuestion1
        '
        Me.lblQuestion1.Location = New System.Drawing.Point(12, 12)
        Me.lblQuestion1.Name = "lblQuestion1"
        Me.lblQuestion1.Size = New System.Drawing.Size(450, 34)
        Me.lblQuestion1.Text = "This product requires a MySQL server. Is one installed on this computer?"
        '
        'radYesMySQL
        '
        Me.radYesMySQL.Location = New System.Drawing.Point(24, 54)
        Me.radYesMySQL.Name = "radYesMySQL"
        Me.radYesMySQL.Size = New System.Drawing.Size(420, 20)
        Me.radYesMySQL.Text = "Yes, a MySQL server is installed"
        '
        'radNoMySQLSERVER
        '
        Me.radNoMySQLSERVER.Location = New System.Drawing.Point(24, 80)
        Me.radNoMySQLSERVER.Name = "radNoMySQLSERVER"
        Me.radNoMySQLSERVER.Size = New System.Drawing.Size(420, 20)
        Me.radNoMySQLSERVER.Text = "No, there is no MySQL server"
        '
        'radDunno
        '
        Me.radDunno.Checked = True
        Me.radDunno.Location = New System.Drawing.Point(24, 106)
        Me.radDunno.Name = "radDunno"
        Me.radDunno.Size = New System.Drawing.Size(420, 20)
        Me.radDunno.Text = "I don't know"
        '
        'frmServerWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 300)
        Me.Controls.Add(Me.panelMain)
        Me.Controls.Add(Me.panelFooter)
        Me.Controls.Add(Me.panelTop)
        Me.Name = "frmServerWizard"
        Me.Text = "Server"
        Me.panelTop.ResumeLayout(False)
        Me.panelFooter.ResumeLayout(False)
        Me.panelMain.ResumeLayout(False)
        Me.panelQuestion1.ResumeLayout(False)
        Me.panelQuestion1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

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
