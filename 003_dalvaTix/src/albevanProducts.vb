Imports System.IO
Imports cwrlib
Imports mivaDor.ALBEVAN_APP_SETTINGS

<Serializable()> _
Public Class albevanProducts
    Private Const LOG_NAME = "PRD"

    ''' <summary>
    ''' Name of the Products
    ''' </summary>
    Public name As String

    ''' <summary>
    ''' size of the products
    ''' </summary>
    Public size As Integer

    ''' <summary>
    ''' The Last update date
    ''' </summary>
    Public lastUpdate As Date

    ''' <summary>
    ''' Zip file package
    ''' </summary>
    Public downloadURL As String

    ''' <summary>
    ''' The description of the Products
    ''' </summary>
    Public description As String

    ''' <summary>
    ''' Required of the server
    ''' </summary>
    Public isRequireServer As Boolean

    ''' <summary>
    ''' The Zip Name of the products
    ''' </summary>
    Public zipName As String

    ''' <summary>
    ''' This is a file name only. frmWaitDialog joins it to Local_Folder.
    ''' </summary>
    Public localZipfile As String
    ''' <summary>
    ''' the Download link url on server side
    ''' </summary>
    Public serverDownloadLink As String

    Public url_Description As String

    Private pathLocalFolder As String
    Public ReadOnly Property instanceFilePath As String
        Get
            Return pathLocalFolder
        End Get
    End Property

    Public Shared ReadOnly Property product_Folder As String
        Get
            ' The path is rebuilt from ALBEVAN_ROOT on every read, so a changed root applies at the
            ' next access.
            Return Path.Combine(ALBEVAN_ROOT, "products")
        End Get
    End Property

    ''' <summary>
    ''' This returns the same path as product_Folder, but calls Mkdirs on it first.
    ''' </summary>
    Public Shared ReadOnly Property Local_Folder As String
        Get
            product_Folder.Mkdirs()
            Return product_Folder
        End Get
    End Property


End Class
