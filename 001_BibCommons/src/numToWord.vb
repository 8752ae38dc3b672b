''' <summary>
''' Module defining just a private constant that holds its short module name.
''' </summary>
Module numToWord

#Region "Définition des constantes de règles"
    Private Const ModuleName As String = "NW"
#End Region


End Module
