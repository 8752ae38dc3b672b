''' <summary>
''' Declares a label that adds nothing to the base Label class.
''' </summary>
Public Class albevanLabel
    Inherits System.Windows.Forms.Label

End Class
