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
    ''' A new empty folder under the temporary folder.
    ''' </summary>
    Public Function NewTempFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

End Module
