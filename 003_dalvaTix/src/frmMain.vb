Partial Public Class frmMain

    'Current class name
    Private Const className As String = "MNDLG"

    ''' <summary>
    ''' Both flags start as False until something sets them.
    ''' </summary>
    Public Property isShowInfoControl As Boolean
    Private isTouchControl As Boolean

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.lblInstallFolder.Text = albevanProducts.product_Folder
    End Sub

    Private Sub btnCreateProduct_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCreateProduct.Click
        Using dialog As New frmCreateProducts
            If dialog.ShowDialog(Me) = DialogResult.OK Then
                ' The new product is kept in the item's Tag, which the other handlers read back as
                ' albevanProducts. Selecting the item raises SelectedIndexChanged, so the details
                ' panel shows the new product.
                Me.lsvProducts.Items.Add(New ListViewItem(dialog.defaultProduct.name) With {.Tag = dialog.defaultProduct}).Selected = True
            End If
        End Using
    End Sub

    Private Sub lblEditSelectedProduct_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblEditSelectedProduct.LinkClicked
        If Me.lsvProducts.SelectedItems.Count = 0 Then Exit Sub

        Dim item As ListViewItem = Me.lsvProducts.SelectedItems(0)
        Using dialog As New frmCreateProducts
            ' The dialog gets the item's own object, so saving writes into it directly.
            dialog.defaultProduct = item.Tag
            If dialog.ShowDialog(Me) = DialogResult.OK Then
                ' Only the text needs updating because Tag already holds the edited object. The
                ' handler is called directly because the selection did not change, and the detail
                ' labels would otherwise keep the old values.
                item.Text = dialog.defaultProduct.name
                lsvProducts_SelectedIndexChanged(Me, EventArgs.Empty)
            End If
        End Using
    End Sub

    Private Sub lblRemoveSelected_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblRemoveSelected.LinkClicked
        If Me.lsvProducts.SelectedItems.Count = 0 Then Exit Sub

        ' Only the first selected item is removed.
        Me.lsvProducts.SelectedItems(0).Remove()
    End Sub

    Private Sub lsvProducts_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvProducts.SelectedIndexChanged
        ' When the selection becomes empty, for example after a remove, the panel keeps showing
        ' the last product.
        If Me.lsvProducts.SelectedItems.Count = 0 Then Exit Sub

        ' The cast depends on each item having been added with an albevanProducts Tag, as in
        ' btnCreateProduct_Click.
        Dim product As albevanProducts = Me.lsvProducts.SelectedItems(0).Tag
        Me.lblProductName.Text = product.name
        Me.lblFileSize.Text = product.size
        Me.lblLastUpdate.Text = product.lastUpdate
        Me.lblRequireServer.Visible = product.isRequireServer
        Me.WebBrowser1.DocumentText = product.description
    End Sub

    ''' <summary>
    ''' Downloads the selected product; one that requires a server asks the server wizard first.
    ''' </summary>
    Private Sub btnInstall_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInstall.Click
        If Me.lsvProducts.SelectedItems.Count = 0 Then Exit Sub

        Dim product As albevanProducts = Me.lsvProducts.SelectedItems(0).Tag
        If product.isRequireServer Then
            Using wizard As New frmServerWizard
                ' Cancelling the wizard ends the install before any download starts.
                If wizard.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            End Using
        End If

        Dim waitDialog As New frmWaitDialog
        ' Both handlers are attached before startDownloadBG so that no outcome is missed. On
        ' success the saved path is Local_Folder combined with localZipfile, for example
        ' folder\a.zip.
        AddHandler waitDialog.DowloadCompleted, Sub()
                                                    waitDialog.Close()
                                                    Me.lblStatus.Text = product.name & " was downloaded."
                                                    Me.lblStatusDetails.Text = "Saved to " & IO.Path.Combine(albevanProducts.Local_Folder, product.localZipfile)
                                                End Sub
        ' On failure the exception message is shown as the detail text.
        AddHandler waitDialog.DowloadFailed, Sub(reason As Exception)
                                                 waitDialog.Close()
                                                 Me.lblStatus.Text = product.name & " was not downloaded."
                                                 Me.lblStatusDetails.Text = reason.Message
                                             End Sub
        ' The result reaches this form only through the two events attached above.
        waitDialog.startDownloadBG(product)
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
