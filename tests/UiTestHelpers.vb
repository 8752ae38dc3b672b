Imports System.IO

' The Windows Forms tests share one display: run them one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module UiTestHelpers

    ''' <summary>
    ''' Runs the message loop until done answers True, for at most 20 seconds.
    ''' </summary>
    Public Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim limit As Date = Now.AddSeconds(20)
        While Not done() AndAlso Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(done(), "timed out")
    End Sub

    ''' <summary>
    ''' Runs answer on the first visible form of type T, once the message loop (of a dialog too)
    ''' shows one.
    ''' </summary>
    Public Sub WhenShown(Of T As Form)(ByVal answer As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim open As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(form) form.Visible)
                                   If open Is Nothing Then Return
                                   timer.Dispose()
                                   answer(open)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Clicks the first link of a LinkLabel, as a user does.
    ''' </summary>
    Public Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>
    ''' A new empty folder under the temporary folder.
    ''' </summary>
    Public Function NewTempFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

End Module
