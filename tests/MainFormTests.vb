Imports System.IO
Imports dalvaTix

Public Class MainFormTests

    ''' <summary>
    ''' Creates a product through btnCreateProduct, answering frmCreateProducts.
    ''' </summary>
    Private Sub CreateProduct(ByVal main As frmMain, ByVal name As String, ByVal zipFile As String, ByVal requireServer As Boolean)
        ' The callback is armed before the click, because the button shows frmCreateProducts
        ' modally and PerformClick returns only after Save closes it.
        WhenShown(Of frmCreateProducts)(Sub(dialog)
                                            dialog.txtName.Text = name
                                            dialog.fleZipFile.FileName = zipFile
                                            dialog.txtDownloadURL.Text = New Uri(zipFile).AbsoluteUri
                                            dialog.chkRequireServer.Checked = requireServer
                                            dialog.txtFileZise.Text = "13"
                                            dialog.btnSave.PerformClick()
                                        End Sub)
        main.btnCreateProduct.PerformClick()
    End Sub

    <Fact>
    Public Sub CreatedProductIsListedInstalledAndRemoved()
        ' The data root points at a new empty folder before frmMain is built, so the downloads
        ' land in a folder used by this test alone.
        mivaDor.ALBEVAN_ROOT = NewTempFolder()
        Dim source As String = Path.Combine(NewTempFolder(), "pack.zip")
        File.WriteAllText(source, "package bytes")

        Using main As New frmMain
            main.Show()
            ' The install folder label must show product_Folder.
            Assert.Equal(albevanProducts.product_Folder, main.lblInstallFolder.Text)
            CreateProduct(main, "Pack", source, False)

            ' A new product is selected, and its details fill the labels.
            Assert.Equal("Pack", main.lsvProducts.SelectedItems(0).Text)
            Assert.Equal("Pack", main.lblProductName.Text)
            Assert.Equal("13", main.lblFileSize.Text)
            ' RequireServer was passed as False, so its label stays hidden (the third test checks
            ' the True case).
            Assert.False(main.lblRequireServer.Visible)

            main.btnInstall.PerformClick()
            ' The saved path is product_Folder combined with the zip file name, "pack.zip".
            Dim saved As String = Path.Combine(albevanProducts.product_Folder, "pack.zip")
            ' The install finishes on the message loop, so the loop is pumped until the details
            ' name the saved path.
            PumpUntil(Function() main.lblStatusDetails.Text.Contains(saved))
            Assert.Contains("Pack", main.lblStatus.Text)
            Assert.Equal("package bytes", File.ReadAllText(saved))
            ' Once the download completes, no wait dialog may remain open.
            Assert.Empty(Application.OpenForms.OfType(Of frmWaitDialog))

            ' A download that fails is reported in the status line.
            File.Delete(source)
            ' The source was deleted, so this second install fails.
            main.btnInstall.PerformClick()
            PumpUntil(Function() main.lblStatus.Text = "Pack was not downloaded.")
            ' On failure, the details must not name the saved path.
            Assert.DoesNotContain(saved, main.lblStatusDetails.Text)
            Assert.Empty(Application.OpenForms.OfType(Of frmWaitDialog))

            ' ClickLink raises the link's click event, because a LinkLabel has no PerformClick.
            ClickLink(main.lblRemoveSelected)
            Assert.Empty(main.lsvProducts.Items)

            ' With nothing selected, Install, Edit and Remove do nothing.
            main.btnInstall.PerformClick()
            ClickLink(main.lblEditSelectedProduct)
            ClickLink(main.lblRemoveSelected)
            ' With nothing selected, only frmMain is still open, which shows that none of the
            ' three actions opened a dialog.
            Assert.Equal(1, Application.OpenForms.Count)
        End Using
    End Sub

    <Fact>
    Public Sub EditShowsTheProductAndKeepsTheChange()
        mivaDor.ALBEVAN_ROOT = NewTempFolder()

        Using main As New frmMain
            main.Show()
            ' The zip does not need to exist, since this test never downloads it.
            CreateProduct(main, "Old", Path.Combine(NewTempFolder(), "old.zip"), False)

            Dim shown As String = Nothing
            WhenShown(Of frmCreateProducts)(Sub(dialog)
                                                ' The edit dialog is filled from the product. The
                                                ' full path given for old.zip comes back as
                                                ' "old.zip" alone, so the shown text is "Old old.zip
                                                ' 13".
                                                shown = dialog.txtName.Text & " " & dialog.fleZipFile.FileName & " " & dialog.txtFileZise.Text
                                                dialog.txtName.Text = "New"
                                                dialog.btnSave.PerformClick()
                                            End Sub)
            ClickLink(main.lblEditSelectedProduct)

            Assert.Equal("Old old.zip 13", shown)
            ' After the edit, the renamed product stays selected and its name label is updated.
            Assert.Equal("New", main.lsvProducts.SelectedItems(0).Text)
            Assert.Equal("New", main.lblProductName.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InstallThatRequiresAServerStopsWhenTheWizardIsCancelled()
        mivaDor.ALBEVAN_ROOT = NewTempFolder()
        Dim source As String = Path.Combine(NewTempFolder(), "server.zip")
        File.WriteAllText(source, "package bytes")

        Using main As New frmMain
            main.Show()
            CreateProduct(main, "Server", source, True)
            Assert.True(main.lblRequireServer.Visible)

            Dim wizardShown As Boolean
            ' The wizard is modal, so its callback is armed before the Install click and cancels
            ' it.
            WhenShown(Of frmServerWizard)(Sub(wizard)
                                              wizardShown = True
                                              wizard.btnCancel.PerformClick()
                                          End Sub)
            main.btnInstall.PerformClick()

            Assert.True(wizardShown)
            ' With no wait dialog and no saved file, the download never started after the cancel.
            Assert.Empty(Application.OpenForms.OfType(Of frmWaitDialog))
            Assert.False(File.Exists(Path.Combine(albevanProducts.product_Folder, "server.zip")))
        End Using
    End Sub

End Class
