''' <summary>
''' Usage: mivaDorExample FILE. Shows FILE in an albevanDocumentView and prints its button events.
''' </summary>
Module Program

    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind to whatever viewer holds when an event is
    ''' raised.
    ''' </summary>
    Private WithEvents viewer As mivaDor.albevanDocumentView

    Sub Main(ByVal args As String())
        Dim form As New Form With {.Text = "albevanDocumentView", .Size = New Size(1020, 640)}
        ' Setting isShowFullScreenButton to True shows the full screen button, whose click raises
        ' onMaximize.
        viewer = New mivaDor.albevanDocumentView With {.Dock = DockStyle.Fill, .isShowFullScreenButton = True}
        form.Controls.Add(viewer)
        ' With no argument, args(0) throws before the form is ever shown.
        viewer.File = args(0)

        ' Application.Run blocks until the form closes, and both handlers run on its message loop.
        Application.Run(form)
    End Sub

    Private Sub viewer_onModeEmailClick() Handles viewer.onModeEmailClick
        Console.WriteLine("onModeEmailClick: e-mail mode clicked")
    End Sub

    Private Sub viewer_onMaximize() Handles viewer.onMaximize
        Console.WriteLine("onMaximize: full screen clicked")
    End Sub

End Module
