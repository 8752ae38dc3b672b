Imports System.IO
Imports System.Net
Imports cwrlib
Imports System.ComponentModel
Imports mivaDor.ALBEVAN_APP_SETTINGS

Public Class frmWaitDialog
    Inherits mivaDor.frmModel

    Dim downloadPackage As albevanProducts

    Private Const LOG_NAME = "WDLG"
#Region "Download Part"
    Dim padDowloadCounter As Integer
    Public Event DowloadCompleted()
    Public Event DowloadFailed(ByVal reason As Exception)

    ''' <summary>
    ''' Start download the file from web
    ''' </summary>
    Public Sub startDownloadBG(ByVal pkg As albevanProducts)
        downloadPackage = pkg
        Me.Show()

        Dim url = pkg.downloadURL
        Dim fileName = pkg.localZipfile

        Dim uri As New Uri(url)
        ' Reset the tick counter so each download's status text starts again from zero.
        padDowloadCounter = 0

        ' Local_Folder creates the products folder before returning it, so the async write has a
        ' folder to save into.
        Dim savelocation = Path.Combine(albevanProducts.Local_Folder, fileName)
        ' This returns at once. The result arrives in WebClient1_DownloadFileCompleted.
        WebClient1.DownloadFileAsync(uri, savelocation)

        lblTitle.Text = "Starting download " + uri.Segments(uri.Segments.Count - 1)
        Timer1.Start()
    End Sub


    ''' <summary>
    ''' Report the status
    ''' </summary>
    Private Sub WebClient1_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles WebClient1.DownloadProgressChanged
        'Receive the progress Change event from the object Webclient
        Try
            Me.ProgressBar1.Value = e.ProgressPercentage

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On file download completed.
    ''' </summary>
    Private Sub WebClient1_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles WebClient1.DownloadFileCompleted
        ' Stop the timer for every outcome: success, error or cancel.
        Timer1.Stop()
        ' On error the dialog hides and raises DowloadFailed with the error. On cancel it neither
        ' hides nor raises.
        If Not e.Error Is Nothing Then
            Me.Hide()
            RaiseEvent DowloadFailed(e.Error)
        Else
            If Not e.Cancelled Then
                RaiseEvent DowloadCompleted()
            End If
        End If


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim padText = "downloading..."

        padDowloadCounter += 1

        ' This counts timer ticks, not bytes. For example, 150 ticks / 100 shows "1.5%".
        padText += padDowloadCounter / 100 & "%"

        lblTitle.Text = "Downloading " + Me.downloadPackage.name + " " + padText

    End Sub
#End Region





End Class
