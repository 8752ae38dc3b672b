''' <summary>
''' Class listing the five Windows registry root hives and holding a late-bound key object.
''' </summary>
Public Class RegManager

    Public Enum REG_KEY_CONSTANT
        HKEY_CLASSES_ROOT
        HKEY_CURRENT_USER
        HKEY_LOCAL_MACHINE
        HKEY_CURRENT_CONFIG
        HKEY_USERS
    End Enum

    Private regKey As Object
End Class
