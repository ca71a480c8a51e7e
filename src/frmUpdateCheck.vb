''' <summary>
''' Checks for and downloads an application update, using the first row of the table returned by
''' dt_update() as the published release. On load, that row's app_version is compared with the
''' installed version to fill the labels and enable or disable btnUpdate. Clicking btnUpdate starts
''' an asynchronous download of download_url into ehms.update in the startup folder. WebClient
''' events then drive ProgressBar1, and on completion the form starts Updator.exe and exits the
''' application.
''' </summary>
Public Class frmUpdateCheck
    Private Sub frmUpdateCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitleText.Text = Application_Name
        If dt_update().Rows.Count > 0 Then
            If "V" & Application.ProductVersion = dt_update().Rows(0)("app_version") Then
                labelUpdate.Text = "No new update is available!"
                labelDescription.Text = ""
                txtReleaseNotes.Text = ""
                btnUpdate.Enabled = False
            Else
                labelUpdate.Text = "A new version of " & dt_update().Rows(0)("application_name") & " is available!"
                labelDescription.Text = dt_update().Rows(0)("app_version") & " is now available. You have version " & Application.ProductVersion & " installed. Would you like to download it now?"
                txtReleaseNotes.Text = dt_update().Rows(0)("release_notes")
                btnUpdate.Enabled = True
            End If
        Else
            ' An empty update table gives the same no-update state as a matching version.
            labelUpdate.Text = "No new update is available!"
            labelDescription.Text = ""
            txtReleaseNotes.Text = ""
            btnUpdate.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            ' The fixed values 5, 15 and 20 show activity before the first DownloadProgressChanged
            ' event replaces them with real percentages.
            ProgressBar1.Value = 5
            MsgBox("it may take approx 5 to 15 Minutes depending on your internet speed. please keep patience.", MsgBoxStyle.Information)
            Dim Client As New System.Net.WebClient
            ProgressBar1.Value = 15
            Dim source As String = dt_update().Rows(0)("download_url")
            Dim target As String = Application.StartupPath & "\ehms.update"
            AddHandler Client.DownloadProgressChanged, AddressOf Client_DownloadProgressChanged
            ProgressBar1.Value = 20
            AddHandler Client.DownloadFileCompleted, AddressOf Client_DownloadFileCompleted
            ' DownloadFileAsync returns at once, so this Catch only sees start-up errors such as a
            ' malformed URL in New Uri; transfer failures arrive in e.Error of the completed
            ' handler.
            Client.DownloadFileAsync(New Uri(source), target)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub Client_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)
        ' WebClient raises this on the synchronization context that started the download, so the
        ' UI thread can update the bar directly.
        ProgressBar1.Value = e.ProgressPercentage
    End Sub
    Public Sub Client_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        Try
            ' A failed or cancelled download stops here, before Updator.exe is started.
            If e.Error IsNot Nothing OrElse e.Cancelled Then
                MsgBox("Unable to connect with Server. Internet connection Failed.", MsgBoxStyle.Information)
                Exit Sub
            End If
            MsgBox("Update Download. Application will now restart to to updation take effect.", MsgBoxStyle.Information)
            System.Diagnostics.Process.Start(Application.StartupPath & "\Updator.exe")
            Application.Exit()
        Catch ex As Exception
            MsgBox("Unable to connect with Server. Internet connection Failed.", MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
