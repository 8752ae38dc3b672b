Imports System.IO
Imports dalvaTix

Public Class WaitDialogTests

    <Fact>
    Public Sub DownloadSavesIntoTheProductsFolderAndRaisesCompleted()
        mivaDor.ALBEVAN_ROOT = NewTempFolder()
        Dim source As String = Path.Combine(NewTempFolder(), "pack.zip")
        File.WriteAllText(source, "package bytes")
        ' downloadURL is the file URI of the source. localZipfile names the target file under
        ' ALBEVAN_ROOT\products.
        Dim product As New albevanProducts With {.name = "Pack", .downloadURL = New Uri(source).AbsoluteUri, .localZipfile = "pack.zip"}

        Using dialog As New frmWaitDialog
            Dim completed As Boolean
            AddHandler dialog.DowloadCompleted, Sub() completed = True
            ' startDownloadBG returns at once, and DowloadCompleted is raised later on the message
            ' loop, so the loop is pumped until then.
            dialog.startDownloadBG(product)
            PumpUntil(Function() completed)

            ' The expected path is ALBEVAN_ROOT, then "products", then "pack.zip".
            Assert.Equal("package bytes", File.ReadAllText(Path.Combine(mivaDor.ALBEVAN_ROOT, "products", "pack.zip")))
            ' Closed as frmMain closes it; End Using then disposes it a second time.
            dialog.Close()
        End Using
    End Sub

    <Fact>
    Public Sub FailedDownloadHidesTheDialogWithoutCompleting()
        mivaDor.ALBEVAN_ROOT = NewTempFolder()
        Dim missing As String = Path.Combine(NewTempFolder(), "missing.zip")
        Dim product As New albevanProducts With {.name = "Missing", .downloadURL = New Uri(missing).AbsoluteUri, .localZipfile = "missing.zip"}

        Using dialog As New frmWaitDialog
            Dim completed As Boolean
            AddHandler dialog.DowloadCompleted, Sub() completed = True
            dialog.startDownloadBG(product)
            ' The dialog is visible while the download runs.
            Assert.True(dialog.Visible)
            ' A failed download hides the dialog and never raises DowloadCompleted.
            PumpUntil(Function() Not dialog.Visible)

            Assert.False(completed)
        End Using
    End Sub

End Class
