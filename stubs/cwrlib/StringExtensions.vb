''' <summary>
''' Stand-in for the cwrlib library, which no registry serves: only the member this project calls.
''' </summary>
Public Module StringExtensions

    ''' <summary>
    ''' Creates the folder named by path, with its parents.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Sub Mkdirs(ByVal path As String)
        System.IO.Directory.CreateDirectory(path)
    End Sub

End Module
