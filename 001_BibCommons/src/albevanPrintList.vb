''' <summary>
''' Pairs a title with a list of any type, plus a fixed separator string.
''' </summary>
Public Class albevanPrintList

    Public title As String
    Public list As Object

    Private Const Separator As String = "--"

End Class
