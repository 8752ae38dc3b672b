''' <summary>
''' Public enumeration naming keyboard keys, numbered from zero in declaration order.
''' </summary>
Public Module SendKeysConstants

    Public Enum SENDKEYS_CONSTANTS
        CTRL
        MAJ
        ALT
        TAB
        F5
        ENTER
        [END_KEY]
    End Enum

End Module
