''' <summary>
''' Class wrapping a private Collection field, alongside a private constant holding its module name.
''' </summary>
Public Class Vector

#Region "Déclaration des Variables du Module"
    Private vecCollection As Collection
#End Region

#Region "Déclaration des Constantes du Module"
    Private Const ModuleName As String = "Vector"
#End Region

End Class
