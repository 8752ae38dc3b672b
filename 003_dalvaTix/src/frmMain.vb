Partial Public Class frmMain

    'Current class name
    Private Const className As String = "MNDLG"

    ''' <summary>
    ''' Both flags start as False until something sets them.
    ''' </summary>
    Public Property isShowInfoControl As Boolean
    Private isTouchControl As Boolean

End Class
