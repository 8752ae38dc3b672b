''' <summary>
''' The base form of the program's forms.
''' </summary>
Public Class frmModel
    Inherits System.Windows.Forms.Form

End Class
