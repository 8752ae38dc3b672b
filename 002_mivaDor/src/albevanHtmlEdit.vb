''' <summary>
''' A multi-line editor whose Text is the HTML.
''' </summary>
Public Class albevanHtmlEdit
    Inherits System.Windows.Forms.TextBox

    Public Sub New()
        MyBase.New()

        Me.Multiline = True
        Me.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    End Sub

End Class
