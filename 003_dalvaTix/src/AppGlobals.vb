''' <summary>
''' Shares one instance each of two BibCommons types across the whole project.
''' </summary>
Module AppGlobals
    Public commons As New BibCommons.albevanCommons
    Public _fileSystem As New BibCommons.ClassFile
End Module
