Imports mivaDor.ALBEVAN_APP_SETTINGS

''' <summary>
''' The controls for this partial class are declared in frmServerWizard.Designer.vb.
''' </summary>
Public Class frmServerWizard

End Class
