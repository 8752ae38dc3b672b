' Carries one named field: its name, its value as text, and an isAddValue flag.
#Region "Imports"
Imports System
#End Region

Public Class ClassField

#Region "Declaration"

    Public fieldName As String
    Public fieldValue As String
    Public isAddValue As Boolean

#End Region

End Class
