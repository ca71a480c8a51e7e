Imports System.Data.SqlServerCe
''' <summary>
''' Holds the shared database settings: the folder and file name of the encrypted local SQL Server
''' Compact database, the connection string built from them, a single shared connection `cn` that
''' other modules open and close, the application title, and the reports folder on the desktop.
''' </summary>
Module Mod_DB

    Public DB_Path As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Larkfield\Eye Hospital Managment System\Data\"
    Public DB_Name As String = "eye_hosp_v1.sdf"
    Public Conn_String As String = "Data Source=" & DB_Path & DB_Name & ";Encrypt Database=True;Password=YOUR_DB_PASSWORD;File Mode=shared read;Persist Security Info=False;"
    Public cn As New SqlCeConnection(Conn_String)
    Public Application_Name As String = "Eye Hospital Managment System"
    Public Report_Directory As String = My.Computer.FileSystem.SpecialDirectories.Desktop & "\Reports\"

End Module
