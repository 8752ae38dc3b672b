''' <summary>
''' A path box with a "..." button that chooses a file.
''' </summary>
Public Class albevanFileBrowser
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The text box is the only store of the path: FileName reads and writes its Text directly.
    ''' </summary>
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()

        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.btnBrowse = New System.Windows.Forms.Button
        ' Layout is suspended while the two children are docked, and ResumeLayout(False) resumes
        ' it without forcing an immediate layout pass.
        Me.SuspendLayout()
        '
        'txtFileName
        '
        Me.txtFileName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFileName.Name = "txtFileName"
        '
        'btnBrowse
        '
        Me.btnBrowse.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(30, 23)
        Me.btnBrowse.Text = "..."
        '
        'albevanFileBrowser
        '
        Me.Controls.Add(Me.txtFileName)
        ' The Fill box is added before the Right-docked button, so the button first takes its 30
        ' pixels and the box fills what remains.
        Me.Controls.Add(Me.btnBrowse)
        Me.Size = New System.Drawing.Size(300, 23)
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' The property accepts any string without checking it, including a path that does not exist.
    ''' </summary>
    Public Property FileName() As String
        Get
            Return Me.txtFileName.Text
        End Get
        Set(ByVal value As String)
            Me.txtFileName.Text = value
        End Set
    End Property

    Private Sub btnBrowse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Using dialog As New OpenFileDialog
            ' When the dialog is cancelled, the path already in the box is left as it was.
            If dialog.ShowDialog() = DialogResult.OK Then Me.FileName = dialog.FileName
        End Using
    End Sub

End Class
