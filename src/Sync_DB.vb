' Whenever the form is activated, it checks for an internet connection and, if one is found,
' passes its local SQL Server Compact connection to clsSync.Sync_DB. The Boolean that call
' returns, or the message of any exception, is reported as lines added to lstStatus and as text in
' Label1.
Imports System.Data.SqlClient
Public Class Sync_DB

    ''' <summary>
    ''' Built once per form instance from MCP.cn(); every sync attempt gets this same connection
    ''' object.
    ''' </summary>
    Dim Connnayan_hospital As New SqlServerCe.SqlCeConnection(MCP.cn())

    Public Sub Sync()
        Dim st As Boolean = True
        Try
            If CheckForInternetConnection() = True Then
                lstStatus.Items.Add("Internet Connection :- Available")
                Dim result As Boolean = clsSync.Sync_DB(Connnayan_hospital)

                If result = False Then
                    lstStatus.Items.Add("Database Synchronization Failed")
                    Label1.Text = "Database Synchronization Failed"
                Else
                    ' st stays True throughout, so with result True this test always passes.
                    If result = st Then
                        lstStatus.Items.Add("Database Synchronized")
                        Label1.Text = "Database Synchronized"
                    End If
                End If
                ' Leaving here means the no-connection messages below are reached only when
                ' CheckForInternetConnection returns False.
                Exit Sub
            End If
            lstStatus.Items.Add("Internet Connection :- Not Available")
            lstStatus.Items.Add("Database Synchronization Failed")
            Label1.Text = "Database Synchronization Failed"

        Catch ex As Exception
            ' Any exception is reported in the list, with its message, and in Label1.
            lstStatus.Items.Add("Database Synchronization Failed")
            lstStatus.Items.Add(ex.Message)
            Label1.Text = "Database Synchronization Failed"
        End Try
    End Sub

    ''' <summary>
    ''' Activated fires each time the form regains focus, so the sync repeats and lstStatus keeps
    ''' gaining lines.
    ''' </summary>
    Private Sub Sync_DB_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Sync()
    End Sub
End Class
