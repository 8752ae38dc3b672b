''' <summary>
''' The header at the top of a form; the form sets its text to its title.
''' </summary>
Public Class albevanHeader
    Inherits System.Windows.Forms.Label

End Class
