' Shows live progress for an FTP transfer run by the FTP object in _ftp, and closes itself when
' that transfer completes. The progress and completion handlers re-invoke themselves on the UI
' thread before touching controls. Closing the form any other way cancels the transfer, because
' cancelled stays True unless the completion handler clears it first.
Imports ICSharpCode.SharpZipLib.Zip
Imports System
Imports System.IO
Imports System.Threading
Imports KellermanSoftware.NetFtpLibrary

Public Class ProgressFTP
    Public _ftp As FTP
    Public Sub ftp_TransferCompleteEvent(ByVal sender As Object, ByVal e As TransferCompletedEventArgs)
        Try
            If Me.InvokeRequired Then
                Dim d As New CompleteEvent(AddressOf ftp_TransferCompleteEvent)
                Me.Invoke(d, New Object() {sender, e})
            Else
                ' Cleared before Close so FormClosing does not cancel a transfer that already
                ' finished.
                cancelled = False
                Me.Close()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public isDownloading As Boolean
    Public Sub ftp_ProgressEvent(ByVal sender As Object, ByVal e As TransferProgressChangedEventArgs)
        ' Updates arriving while the form is being disposed are dropped.
        If Me.Disposing Then
            Return
        End If

        If Me.InvokeRequired Then
            Dim d As New ProgressEvent(AddressOf ftp_ProgressEvent)
            Me.Invoke(d, New Object() {CType(sender, FTP), e})
        Else
            Dim tSpan As TimeSpan
            curFile = _ftp.CurrentFileBeingTransferred
            If isDownloading Then
                ' For downloads the label shows the destination folder joined to the file name.
                curFile = _ftp.CurrentFileBeingTransferredDestination & Path.DirectorySeparatorChar & curFile
            End If
            groupBox1.Text = "Transfering: " & curFile

            ' Percentage, time remaining and bytes left are only updated when the total size is
            ' known.
            If e.TotalBytesToTransfer > 0 Then
                progressBar.Value = e.ProgressPercentage
                tSpan = _ftp.EstimatedTimeRemaining
                ' Hours come from the floor of TotalHours, so 25 hours 3 minutes 7 seconds shows
                ' as 25:03:07.
                lblTimeRemaining.Text = String.Format("{0:00}:{1:00}:{2:00}", Math.Floor(tSpan.TotalHours), tSpan.Minutes, tSpan.Seconds)
                lblRemaining.Text = (e.TotalBytesToTransfer - e.BytesTransferred).ToString
            End If

            lblAvg.Text = _ftp.KiloByteAverage.ToString("n" & 2)
            lblCurrent.Text = _ftp.KiloBytePerSecond.ToString("n" & 2)
            tSpan = _ftp.TimeElapsed
            Dim date2 As Date = CDate(tSpan.ToString)
            lblElapsed.Text = Format(date2, "HH:mm:ss")
            lblPeak.Text = _ftp.KiloBytePeak.ToString("n" & 2)
            lblTransfered.Text = e.BytesTransferred.ToString

            lblIsBusy.Text = _ftp.IsBusy.ToString

        End If

    End Sub
    ''' <summary>
    ''' Starts True, so closing by button or window cancels an unfinished transfer.
    ''' </summary>
    Private cancelled As Boolean = True
    Private curFile As String
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If cancelled = True Then
            _ftp.Cancel()
            Try
                If isDownloading = True Then
                    ' After cancelling a download, closing waits half a second.
                    Thread.Sleep(500)
                End If

            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
