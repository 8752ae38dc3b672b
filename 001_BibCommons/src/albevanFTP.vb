''' <summary>
''' Holds only its class code constant and declares no other members.
''' </summary>
Public Class albevanFTP

    Private Const ClassCode As String = "FTP CLS"

End Class
