<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWaitDialog
    Inherits mivaDor.frmModel 

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Me.Timer1.Stop()
        Me.Timer1.Dispose()
        Me.Timer1 = Nothing

        Me.WebClient1.Dispose()
        Me.WebClient1 = Nothing

        If disposing Then
            If (components IsNot Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents picMain As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents WebClient1 As System.Net.WebClient
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
