Partial Public Class frmCreateProducts

    'Current class name
    Private Const className As String = "CPDLG"
    ''' <summary>
    ''' Stays Nothing until a caller assigns it.
    ''' </summary>
    Public defaultProduct As albevanProducts

End Class
