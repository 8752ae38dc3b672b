Partial Public Class frmCreateProducts

    'Current class name
    Private Const className As String = "CPDLG"
    ''' <summary>
    ''' Stays Nothing until a caller assigns it.
    ''' </summary>
    Public defaultProduct As albevanProducts

    ''' <summary>
    ''' Fills the controls from defaultProduct when a caller assigned one before showing the form,
    ''' so the same dialog serves both creating and editing a product.
    ''' </summary>
    Private Sub frmCreateProducts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' With no product assigned, every control keeps its designer value and the form acts as a
        ' blank create dialog.
        If defaultProduct Is Nothing Then Exit Sub

        With defaultProduct
            Me.txtName.Text = .name
            Me.fleZipFile.FileName = .localZipfile
            Me.txtDownloadURL.Text = .downloadURL
            Me.chkRequireServer.Checked = .isRequireServer
            Me.txtServerDownloadLink.Text = .serverDownloadLink
            Me.txtZipName.Text = .zipName
            Me.txtFileZise.Text = .size
            Me.AlbevanHtmlEdit1.Text = .description
            Me.txtUrlDescription.Text = .url_Description
        End With
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' In create mode a new object is made here. In edit mode the caller's object is changed in
        ' place, so a list item whose Tag holds it sees the new values without being reassigned.
        If defaultProduct Is Nothing Then defaultProduct = New albevanProducts

        With defaultProduct
            .name = Me.txtName.Text
            ' Only the file name part is kept, so a picked path such as C:\x\a.zip is stored as
            ' a.zip, and Load puts that bare name back into the picker.
            .localZipfile = IO.Path.GetFileName(Me.fleZipFile.FileName)
            .downloadURL = Me.txtDownloadURL.Text
            .isRequireServer = Me.chkRequireServer.Checked
            .serverDownloadLink = Me.txtServerDownloadLink.Text
            .zipName = Me.txtZipName.Text
            ' Val reads the leading number and yields 0 for text with no leading digits, so "12
            ' MB" stores 12 and "abc" stores 0.
            .size = Val(Me.txtFileZise.Text)
            .description = Me.AlbevanHtmlEdit1.Text
            .url_Description = Me.txtUrlDescription.Text
            .lastUpdate = Now
        End With
        ' Setting DialogResult closes the modal form and tells the caller to read defaultProduct.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Product fields are written only in btnSave_Click, so cancelling leaves an edited product
        ' exactly as it was.
        Me.DialogResult = DialogResult.Cancel
    End Sub

End Class
