' Closes this wizard form with OK when Apply is clicked, or Cancel otherwise.
Imports mivaDor.ALBEVAN_APP_SETTINGS

Public Class frmServerWizard

    Private Sub btnApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApply.Click
        ' On a modal form, setting DialogResult closes it and returns this value to ShowDialog's
        ' caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

End Class
