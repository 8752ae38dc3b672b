' Wraps the DocView viewer so a host can load a document by path, read back the loaded path and
' show or hide the full-screen button. The email and full-screen buttons only raise
' onModeEmailClick and onMaximize, leaving the actual handling to the host.
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Threading.Thread
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports BibCommons.albevanUserControls

Partial Public Class albevanDocumentView

    Private Const strObjName As String = "albevanDocViewer"

    ''' <summary>
    ''' Members start at 1, so an unset _zoom holds 0, which matches no named member.
    ''' </summary>
    Public Enum DOC_VIEW_ZOOM
        Z25 = 1
        Z50 = 2
        Z75 = 3
        Z100 = 4
        Z200 = 5
        Z300 = 6
        Z400 = 7
        Z500 = 8
    End Enum

    Public Event onModeEmailClick()
    Public Event onMaximize()

    Dim _zoom As DOC_VIEW_ZOOM

    Public Sub New()
        MyBase.New()

        Me.InitializeComponent()
        ' Set once at construction so script errors in loaded documents do not pop up dialogs.
        Me.DocView.ScriptErrorsSuppressed = True
    End Sub

    Public Property isShowFullScreenButton() As Boolean
        Get
            Return Me.btnFullScreen.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.btnFullScreen.Visible = value
        End Set
    End Property

    Public Property Zoom() As DOC_VIEW_ZOOM
        Get
            Return Me._zoom
        End Get
        Set(ByVal value As DOC_VIEW_ZOOM)
            Me._zoom = value
        End Set
    End Property

    Public Property File() As String
        Get
            ' Returns only the path part of the current Url, so a value given to the setter may
            ' not read back unchanged.
            Return Me.DocView.Url.AbsolutePath
        End Get
        Set(ByVal value As String)
            Me.DocView.Navigate(value)
        End Set
    End Property

    Private Sub btnEmailMode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmailMode.Click
        RaiseEvent onModeEmailClick()
    End Sub

    Private Sub btnFullScreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFullScreen.Click
        RaiseEvent onMaximize()
    End Sub
End Class
