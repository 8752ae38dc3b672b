''' <summary>
''' Enumerates the hash algorithms SHA1, SHA256, SHA384, SHA512 and MD5.
''' </summary>
Public Class albevanHash
    Public Enum ALGOITHM_CONST
        SHA1
        SHA256
        SHA384
        SHA512
        MD5
    End Enum
End Class
