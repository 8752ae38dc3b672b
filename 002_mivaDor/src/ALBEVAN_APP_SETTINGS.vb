Public Module ALBEVAN_APP_SETTINGS

    ''' <summary>
    ''' The root folder of the application's data; it may be changed at run time.
    ''' </summary>
    Public ALBEVAN_ROOT As String = Application.StartupPath

End Module
