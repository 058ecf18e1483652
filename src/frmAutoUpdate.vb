Imports System.Net
Imports System.ComponentModel
Imports DevComponents.DotNetBar
Public Class frmAutoUpdate

    ''' <summary>
    ''' Plain concatenation, so the UpdateServer setting must end with a path separator for the file
    ''' name to join correctly.
    ''' </summary>
    Public DownloadPfad As String = My.Settings.UpdateServer & "qrcc.exe"
    Public DownloadDateiZeichen As Integer
    Public LocalFile As String

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach automatically to each new instance assigned
    ''' in Button1_Click.
    ''' </summary>
    Private WithEvents httpClient As WebClient

    Private Sub frmAutoUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StyleManager1.ManagerStyle = My.Settings.Aussehen
        lblOffline.Text = Application.ProductVersion
        LocalFile = Application.LocalUserAppDataPath
        lblDownloadURL.Text = DownloadPfad
        ButtonX1.Pulse() 'Animation
    End Sub

    Private Sub httpClient_DownloadFileCompleted(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs) Handles httpClient.DownloadFileCompleted
        'Animation Stoppen
        ProgressBarX1.Visible = False
        lblProgress.Visible = False
        Button1.Enabled = True
        ' On failure, Button1 stays visible and enabled so the user can retry, and ButtonX1 is not
        ' shown.
        If e.Error IsNot Nothing Then
            MessageBoxEx.Show(e.Error.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Button1.Visible = False
        ButtonX1.Visible = True
        ButtonX1.Pulse()
    End Sub

    Private Sub httpClient_DownloadProgressChanged(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs) Handles httpClient.DownloadProgressChanged
        ProgressBarX1.Value = e.ProgressPercentage
        ' CLng rounds to the nearest whole number, so 1536 bytes gives 2 KB. An unknown total
        ' arrives as -1, which rounds to 0 and is then clamped to 1 below.
        Dim TotalBytes As Long = CLng(e.TotalBytesToReceive / 1024)
        Dim BytesReceived As Long = CLng(e.BytesReceived / 1024)
        If TotalBytes < 1 Then
            TotalBytes = 1
        End If
        If BytesReceived < 1 Then
            BytesReceived = 1
        End If
        lblProgress.Text = BytesReceived.ToString() + " KB von " + TotalBytes.ToString() + " KB"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'Informationen übertragen
        lblProgress.Text = "0 KB"
        ProgressBarX1.Value = 0
        ProgressBarX1.Maximum = 100

        'Updater ausführen
        httpClient = New WebClient
        ' Disabled so a second download cannot start while one is running. It is re-enabled by the
        ' completion handler or by the Catch block.
        Button1.Enabled = False
        Try
            ' The call returns immediately, so only synchronous errors such as a malformed URI
            ' reach the Catch block. Network failures arrive later through e.Error.
            httpClient.DownloadFileAsync(New Uri(DownloadPfad), IO.Path.Combine(LocalFile, "qrcode_creator_update.exe"))
            lblProgress.Visible = True
            ProgressBarX1.Visible = True
        Catch ex As Exception
            MessageBoxEx.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Button1.Enabled = True
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Try
            Process.Start(IO.Path.Combine(LocalFile, "qrcode_creator_update.exe"))
            ' The application exits only if the process starts, so a failed launch leaves the form
            ' open.
            Application.Exit()
        Catch ex As Exception
            MessageBoxEx.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lblDownloadURL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDownloadURL.Click
        Try
            ' The label text is the download URL, opened through the shell's default handler.
            Process.Start(lblDownloadURL.Text)
        Catch ex As Exception
            MessageBoxEx.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Process.Start("https://www.product-site.example/index.html#content7-6")
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Process.Start("https://www.product-site.example")
    End Sub
End Class
