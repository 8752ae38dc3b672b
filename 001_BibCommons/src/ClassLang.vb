' Holds a current-user registry key path and a value name, as constants.
#Region "Imports"

Imports System

#End Region

Public Class ClassLang

#Region "Declaration"

    Public Const REG_KEY As String = "HKEY_CURRENT_USER\Instk"
    Public Const ELBEVIA_KEY_VALUE As String = "FACKEY"

#End Region

End Class
