' Form handlers that manage the database file at DB_Path & DB_Name. Button2 moves the file into a
' Backup subfolder, named by a timestamp, rather than erasing it. Button1 calls clsDB to create
' the database, its tables and default data in that order, stepping a progress bar. The other two
' handlers are empty.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.IO


Public Class frmDBUtility
    Private Sub btnDeleteDB_Click(sender As System.Object, e As System.EventArgs) Handles btnDeleteDB.Click

    End Sub

    Private Sub btnCreateDB_Click(sender As System.Object, e As System.EventArgs) Handles btnCreateDB.Click

    End Sub


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            Dim file As String
            Dim MyTime As Long
            file = DB_Path & DB_Name
            ' Milliseconds since 1970-01-01 UTC, so a move made one second after that instant
            ' would be named 1000.old.
            MyTime = CLng((CType(Date.UtcNow - New Date(1970, 1, 1), TimeSpan)).TotalMilliseconds)
            ' MoveFile needs the destination folder to exist, so it is created first.
            If Not My.Computer.FileSystem.DirectoryExists(DB_Path & "\Backup") Then
                My.Computer.FileSystem.CreateDirectory(DB_Path & "\Backup")
            End If
            If IO.File.Exists(file) Then
                My.Computer.FileSystem.MoveFile(file, DB_Path & "\Backup\" & MyTime & ".old")
                MessageBox.Show("Database Deleted Successfully.")
                ProgressBar1.Value = 100
            Else
                MsgBox("Database Does not Exist")
            End If

        Catch ex As Exception
            ' Any failure from the folder creation or the move only shows its message, and the
            ' progress bar keeps its value.
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' These calls have no Try block, so an exception stops the sequence with the bar at its
        ' last value.
        ProgressBar1.Value = 5
        clsDB.Create_DB() 'Creates new database
        ProgressBar1.Value = 30
        clsDB.Create_All_Tables() 'Create all tables
        ProgressBar1.Value = 70
        clsDB.Insert_Default_Data() 'Inserts default data to tables
        ProgressBar1.Value = 100
        MsgBox("Done")


    End Sub
End Class
