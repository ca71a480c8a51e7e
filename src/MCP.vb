''' <summary>
''' Shared helpers the screens call as MCP.x, or unqualified through the project's Import of
''' Eye_Hospital.MCP. A class with Shared members, not a Module, so that its cn() does not clash
''' with Mod_DB.cn.
''' </summary>
Public Class MCP

    Private Shared ReadOnly Rnd As New Random()

    ''' <summary>The local database's connection string.</summary>
    Public Shared Function cn() As String
        Return Conn_String
    End Function

    ''' <summary>The hospital's server (MySQL) that clsSync sends the local rows to.</summary>
    Public Shared Function cnServer() As String
        Return My.Settings.SyncServer
    End Function

    ''' <summary>
    ''' Empties the text boxes, combo boxes and link labels of a form, through all its containers.
    ''' Labels, list views and date pickers keep what they show.
    ''' </summary>
    Public Shared Sub ClearAll(ByVal ctl As Control)
        For Each c As Control In ctl.Controls
            If TypeOf c Is TextBoxBase OrElse TypeOf c Is LinkLabel Then
                c.Text = ""
            ElseIf TypeOf c Is ComboBox Then
                CType(c, ComboBox).SelectedIndex = -1
                c.Text = ""
            ElseIf c.HasChildren Then
                ClearAll(c)
            End If
        Next
    End Sub

    ''' <summary>Shows a table in a list view: one column per DataColumn, one item per row.</summary>
    Public Shared Sub DT_To_ListView(ByVal dt As DataTable, ByVal lv As ListView)
        lv.View = View.Details
        lv.GridLines = True
        lv.FullRowSelect = True
        lv.Items.Clear()
        lv.Columns.Clear()
        For Each column As DataColumn In dt.Columns
            lv.Columns.Add(column.ColumnName)
        Next
        For Each row As DataRow In dt.Rows
            Dim item As New ListViewItem(row(0).ToString())
            For c As Integer = 1 To dt.Columns.Count - 1
                item.SubItems.Add(row(c).ToString())
            Next
            lv.Items.Add(item)
        Next
    End Sub

    Public Shared Function FirstDayOfMonth(ByVal d As Date) As Date
        Return New Date(d.Year, d.Month, 1)
    End Function

    ''' <summary>The financial year (April to March) of a date, such as "2026-27".</summary>
    Public Shared Function GetFinYear(ByVal dateText As String) As String
        Dim d As Date = CDate(dateText)
        Dim first As Integer = If(d.Month >= 4, d.Year, d.Year - 1)
        Return first & "-" & ((first + 1) Mod 100).ToString("00")
    End Function

    Public Shared Function GetRandom(ByVal min As Integer, ByVal max As Integer) As Integer
        Return Rnd.Next(min, max)
    End Function

    ''' <summary>This machine's address as the web address of the ExternalIpUrl setting tells it; empty when it can't be read.</summary>
    Public Shared Function GetExternalIp() As String
        Try
            Using client As New Net.WebClient()
                Return client.DownloadString(My.Settings.ExternalIpUrl).Trim()
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>True when the host and port of the InternetProbe settings answer.</summary>
    Public Shared Function CheckForInternetConnection() As Boolean
        Try
            Using client As New Net.Sockets.TcpClient()
                Return client.ConnectAsync(My.Settings.InternetProbeHost, My.Settings.InternetProbePort).Wait(5000)
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>Sets a date picker to the date in a text, when the text holds one.</summary>
    Public Shared Sub Val_Date(ByVal dtp As DateTimePicker, ByVal text As String)
        If IsDate(text) Then
            dtp.Value = CDate(text)
        End If
    End Sub

End Class
