Imports System.ComponentModel
Imports System.Net
Imports DevComponents.DotNetBar


Public Class frmDownload

    ''' <summary>
    ''' Set by the caller before showing the form; Load replaces it with the address that carries a
    ''' scheme, which Button1 then downloads.
    ''' </summary>
    Public DownloadPfad2 As String
    Public DownloadDateiZeichen As Integer

    ''' <summary>
    ''' Button1 assigns a new client on each start, and WithEvents moves the Handles bindings to
    ''' that new instance.
    ''' </summary>
    Private WithEvents httpClient As WebClient

    Private Sub frmDownload_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the window ends a download that is still running.
        If httpClient IsNot Nothing Then httpClient.CancelAsync()
        My.Settings.LocalPfad_Check = CheckPfad.Checked
        My.Settings.FormCloseCheck = CheckClose.Checked
        ' Saves settings on close
        My.Settings.Save()
    End Sub

    Private Sub frmDownload_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtLocalFile.Clear()


        CheckClose.Checked = My.Settings.FormCloseCheck
        CheckPfad.Checked = My.Settings.LocalPfad_Check

        If CheckPfad.Checked = True Then
            ' For "host/dir/a.zip" the name is "a.zip". If there is no "/", LastIndexOf gives -1,
            ' so the whole string becomes the name.
            txtLocalFile.Text = My.Settings.LocalPfad & "\" & DownloadPfad2.Substring(DownloadPfad2.LastIndexOf("/") + 1)
        End If


        If CheckPfad.Checked = False Then
            txtLocalFile.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & DownloadPfad2.Substring(DownloadPfad2.LastIndexOf("/") + 1)
        End If



        Button2.Enabled = False

        lblDownloadURL.Text = DownloadPfad2

        If lblDownloadURL.Text.StartsWith("http://") OrElse lblDownloadURL.Text.StartsWith("https://") Then
            DownloadPfad2 = lblDownloadURL.Text
        Else
            lblDownloadURL.Text = "http://" & lblDownloadURL.Text
            DownloadPfad2 = lblDownloadURL.Text
        End If

    End Sub


    Private Sub txtLocalFile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLocalFile.TextChanged
        ' Downloading needs a target path, so Button1 is enabled only while the box has text.
        Button1.Enabled = (txtLocalFile.TextLength > 0)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try

            FolderBrowserDialog1.Description = _
            "Bitte wählen Sie hier den Pfad aus, wohin die Datei geladen werden soll."
            If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
                txtLocalFile.Text = FolderBrowserDialog1.SelectedPath & "\" & DownloadPfad2.Substring(DownloadPfad2.LastIndexOf("/") + 1)
                ' The folder is only stored here; it is written to disk when a close path calls
                ' Save.
                My.Settings.LocalPfad = FolderBrowserDialog1.SelectedPath
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        lblProgress.Text = "0 KB"

        ProgressBar1.Value = 0
        ProgressBar1.Maximum = 100
        Button2.Enabled = False
        httpClient = New System.Net.WebClient
        Button1.Enabled = False
        Try
            ' DownloadFileAsync returns at once. A malformed address or path throws here, while
            ' network failures arrive later as e.Error in DownloadFileCompleted.
            httpClient.DownloadFileAsync(New Uri(DownloadPfad2), txtLocalFile.Text)
            lblProgress.Visible = True
            ProgressBar1.Visible = True
            Button3.Pulse()
        Catch ex As Exception
            MessageBoxEx.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Button1.Enabled = True
        End Try
    End Sub

    Private Sub httpClient_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles httpClient.DownloadFileCompleted
        ' Cancellation only comes from FormClosed, so the handler returns without touching
        ' controls on a closing form.
        If e.Cancelled Then Return
        If e.Error IsNot Nothing Then
            MessageBoxEx.Show(e.Error.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ProgressBar1.Visible = False
            lblProgress.Visible = False
            Button1.Enabled = True
            Return
        End If
        MessageBoxEx.Show("Der Download wurde erfolgreich abgeschlossen.", "Download abgeschlossen", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ProgressBar1.Visible = False
        lblProgress.Visible = False
        Button1.Enabled = True
        Button2.Enabled = True

        ' Settings are saved before Close, and the FormClosed handler then saves them a second
        ' time.
        If CheckClose.Checked = True Then
            My.Settings.LocalPfad_Check = CheckPfad.Checked
            My.Settings.FormCloseCheck = CheckClose.Checked
            ' Saves settings on close
            My.Settings.Save()
            Me.Close()
        End If
    End Sub

    Private Sub httpClient_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles httpClient.DownloadProgressChanged
        ProgressBar1.Value = e.ProgressPercentage
        ' The division yields a Double, and CLng rounds it to the nearest even whole number: 1536
        ' bytes gives 1.5, which becomes 2. Anything under 1 KB is shown as 1.
        Dim TotalSizeKB As Long = CLng(e.TotalBytesToReceive / 1024)
        Dim TransferredKB As Long = CLng(e.BytesReceived / 1024)
        If TotalSizeKB < 1 Then
            TotalSizeKB = 1
        End If
        If TransferredKB < 1 Then
            TransferredKB = 1
        End If
        lblProgress.Text = TransferredKB.ToString & " KB von " & TotalSizeKB.ToString & " KB"
    End Sub




    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        My.Settings.LocalPfad_Check = CheckPfad.Checked
        My.Settings.FormCloseCheck = CheckClose.Checked
        ' Saves settings on close
        My.Settings.Save()
        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Button2 is enabled only after a successful download, so this opens the finished file
            ' with its associated program.
            System.Diagnostics.Process.Start(txtLocalFile.Text)
        Catch ex As Exception
            MessageBoxEx.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lblDownloadURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDownloadURL.Click
        Try
            ' Load has already added a scheme, so the shell opens this text as a web address.
            System.Diagnostics.Process.Start(lblDownloadURL.Text)
        Catch ex As Exception
            MessageBoxEx.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
