''' <summary>
''' Fills the drive list, turns the chosen drive into an attrib command that recursively clears
''' hidden, read-only and system attributes, and runs the text box's contents in a command window.
''' </summary>
Public Class frmRecoverPenDrive

    Private Sub frmRecoverPenDrive_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            For Each drive As String In IO.Directory.GetLogicalDrives
                cnbDisks.Items.Add(drive)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cnbDisks_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cnbDisks.SelectedIndexChanged
        ' Logical drive names end in a backslash, so choosing "E:\" yields "attrib -h -r -s /s /d
        ' E:\*.*".
        txtShellCommand.Text = "attrib -h -r -s /s /d " & cnbDisks.Text & "*.*"
    End Sub

    Private Sub btnRunCMD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRunCMD.Click
        ' /k keeps the console open after the command finishes, and any edits made to the text box
        ' are run as typed.
        System.Diagnostics.Process.Start("cmd", "/k " & Me.txtShellCommand.Text)
    End Sub
End Class
