''' <summary>
''' Exception type that keeps a class file reference, its own message text and a trace code, and
''' overrides Message.
''' </summary>
Public Class albevanException
    Inherits Exception

    Private Const ClassCode As String = "LTFEXCEPTION"

    Private albevanTraceClassFile As ClassFile
    Private albevanMessage As String
    Private Const TraceCode As String = "LTFTRACE"

    Public Overrides ReadOnly Property Message As String
End Class
