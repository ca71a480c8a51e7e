Imports System.Data.SqlServerCe
Imports System.IO

''' <summary>
''' Loads a SQL script from a file into the text box and runs it against the SQL Server Compact
''' database. The run button is enabled only while the typed password equals the
''' ExecuteQueryPassword setting.
''' </summary>
Public Class frmExcuteQuery

    Private Sub btnSelectSQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectSQL.Click
        Try
            With OpenFileDialog1
                .ShowDialog()
                txtSQLPath.Text = .FileName
                ' If the dialog is cancelled, FileName is empty and OpenText throws. The empty
                ' Catch swallows this, leaving the previous script text.
                Dim s As StreamReader = File.OpenText(.FileName)
                txtSQL.Text = s.ReadToEnd
                s.Close()
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnExcuteQuery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcuteQuery.Click
        Try
            ' Any failure from the run is shown in a message box instead of "Done".
            MCP_CE.ExcuteQuery(txtSQL.Text, New SqlCeConnection(MCP.cn()))
            MsgBox("Done")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txtPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged
        ' Checked on every keystroke, so the button disables again as soon as the text stops
        ' matching.
        Select Case txtPassword.Text
            Case My.Settings.ExecuteQueryPassword
                btnExcuteQuery.Enabled = True
            Case Else
                btnExcuteQuery.Enabled = False
        End Select
    End Sub

    Private Sub frmExcuteQuery_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = PC.Hospital_Name & " - Update Database"
    End Sub
End Class
