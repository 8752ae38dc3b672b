' Holds a key, a value, a separator string, a Vector and file property names, with no behaviour.
#Region "Imports"

Imports System


#End Region

Public Class ClassPropertyFile


#Region "Declaration"

    Public key As String
    Public value As String
    Private Const Propriete As String = "Propriété"
    Private cs As ClassFile


	''' <summary>
	''' Auto-property with its own hidden backing field, separate from fileProperty_fileProperty.
	''' </summary>
	Public Property fileProperty As String

    Public fileProperty_fileProperty As String
    Public separatorChar As String
    Public TempVector As Vector


#End Region


End Class
