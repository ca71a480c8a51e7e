Imports System.IO
Imports System.Reflection
Imports System.Data.SqlServerCe

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' What every test shares: a scratch copy of the program's database, the answers to the program's
''' message boxes, and the errors its event handlers raise.
''' </summary>
Public Module TestSupport

    ''' <summary>The text of each message box the program showed since the last UseScratchDatabase.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Button captions ("Yes", "No", "OK") to press on the next message boxes; the first button when empty.</summary>
    Public ReadOnly Answers As New Queue(Of String)
    ''' <summary>Exceptions that escaped the program's event handlers.</summary>
    Public ReadOnly Errors As New List(Of Exception)

    Private template As String
    Private WithEvents boxTimer As Timer

    ''' <summary>A new empty folder under the tests' temporary folder.</summary>
    Public Function ScratchFolder() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ehms-tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    ''' <summary>
    ''' Points the program at a fresh database file (made once by clsDB with all tables and the
    ''' default data, then copied for each test) and starts answering its message boxes.
    ''' </summary>
    Public Sub UseScratchDatabase()
        Dim root As String = Path.Combine(Path.GetTempPath(), "ehms-tests")
        If template Is Nothing Then
            Dim first As String = Path.Combine(root, "template-" & Guid.NewGuid().ToString("N")) & "/"
            PointAt(first)
            StartAnswering()
            clsDB.Create_DB()
            clsDB.Create_All_Tables()
            clsDB.Insert_Default_Data()
            template = first & DB_Name
        End If
        Dim dir As String = ScratchFolder() & "/"
        File.Copy(template, dir & DB_Name)
        PointAt(dir)
        Messages.Clear()
        Answers.Clear()
        Errors.Clear()
        StartAnswering()
    End Sub

    Private Sub PointAt(ByVal dir As String)
        DB_Path = dir
        Conn_String = "Data Source=" & DB_Path & DB_Name & ";"
        cn = New SqlCeConnection(Conn_String)
        Report_Directory = dir & "Reports/"
    End Sub

    Private Sub StartAnswering()
        If boxTimer Is Nothing Then
            AddHandler Application.ThreadException, Sub(s, e) Errors.Add(e.Exception)
            boxTimer = New Timer With {.Interval = 50}
        End If
        boxTimer.Start()
    End Sub

    Private Sub boxTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles boxTimer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name <> "MessageBoxForm" OrElse Not f.Visible Then Continue For
            Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Messages.Add(CStr(text.GetValue(f)))
            Dim wanted As String = If(Answers.Count > 0, Answers.Dequeue(), Nothing)
            Dim buttons = f.Controls.OfType(Of Button)().ToList()
            Dim pick = buttons.FirstOrDefault(Function(b) wanted IsNot Nothing AndAlso b.Text.Replace("&", "") = wanted)
            If pick Is Nothing Then pick = buttons.First()
            pick.PerformClick()
        Next
    End Sub

    ''' <summary>Lets the program's pending window messages and timers run.</summary>
    Public Sub Pump(Optional ByVal milliseconds As Integer = 100)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>Rows the program's database returns for a query.</summary>
    Public Function Query(ByVal sql As String) As DataTable
        Return MCP_CE.GetDataTable(sql, New SqlCeConnection(Conn_String))
    End Function

    ''' <summary>Closes every form the test left open.</summary>
    Public Sub CloseForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
            f.Dispose()
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>A control or toolbar button of a form by its field name, the form's Private ones included.</summary>
    Public Function Ctl(ByVal f As Form, ByVal name As String) As Object
        Return f.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(f)
    End Function

    ''' <summary>A new form of the type, shown.</summary>
    Public Function Open(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Pump()
        Return f
    End Function

    ''' <summary>Clicks a button or toolbar button of a form by its name.</summary>
    Public Sub Click(ByVal f As Form, ByVal name As String)
        Ctl(f, name).PerformClick()
        Pump()
    End Sub

    ''' <summary>Selects, as a user's click does, the first row of a list whose column holds the text; fails when no row does.</summary>
    Public Sub PickRow(ByVal lv As ListView, ByVal column As Integer, ByVal text As String)
        Dim row As ListViewItem = lv.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(column).Text = text)
        lv.SelectedItems.Clear()
        row.Selected = True
        Pump()
    End Sub

    ''' <summary>Whether a row of the list holds the text in the column.</summary>
    Public Function Listed(ByVal lv As ListView, ByVal column As Integer, ByVal text As String) As Boolean
        Return lv.Items.Cast(Of ListViewItem)().Any(Function(i) i.SubItems(column).Text = text)
    End Function

    ''' <summary>The number of rows a query returns.</summary>
    Public Function Count(ByVal sql As String) As Integer
        Return Query(sql).Rows.Count
    End Function

    ''' <summary>The single value of a query.</summary>
    Public Function Value(ByVal sql As String) As Object
        Return Query(sql).Rows(0)(0)
    End Function

    ''' <summary>A parameterised insert of one row; column names and values alternate.</summary>
    Public Sub Insert(ByVal table As String, ByVal ParamArray columnsAndValues() As Object)
        Dim names = Enumerable.Range(0, columnsAndValues.Length \ 2).Select(Function(i) CStr(columnsAndValues(2 * i))).ToList()
        Dim con As New SqlCeConnection(Conn_String)
        Dim cmd As New SqlCeCommand("Insert into " & table & "(" & String.Join(", ", names) & ") Values (@" & String.Join(", @", names) & ")", con)
        For i As Integer = 0 To names.Count - 1
            cmd.Parameters.AddWithValue("@" & names(i), columnsAndValues(2 * i + 1))
        Next
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
    End Sub

    ''' <summary>The text the open preview's report viewer shows.</summary>
    Public Function Preview() As String
        Pump()
        Return Application.OpenForms.OfType(Of frmPreview)().Single().ReportViewer1.Controls(0).Text
    End Function

    ''' <summary>What the program hands to the browser (xdg-open finds a test browser through BROWSER) while the action runs.</summary>
    Public Function HandedToBrowser(ByVal action As Action) As String()
        Dim dir As String = ScratchFolder()
        Dim seen As String = Path.Combine(dir, "seen")
        Dim browser As String = Path.Combine(dir, "browser")
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & seen & "'" & vbLf)
        Process.Start("chmod", "+x " & browser).WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", browser)
        Try
            action()
            Dim until As Date = Now.AddSeconds(20)
            Do Until File.Exists(seen) OrElse Now > until
                Pump()
            Loop
            Return If(File.Exists(seen), File.ReadAllLines(seen), {})
        Finally
            Environment.SetEnvironmentVariable("BROWSER", Nothing)
        End Try
    End Function

    ''' <summary>The mails the mail stand-in kept for an address, oldest first.</summary>
    Public Function MailsTo(ByVal address As String) As List(Of String)
        Dim dir As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("EYEHOSPITAL_MAIL_DIR"), "/tmp/eyehospital-mail"), "new")
        Return IO.Directory.GetFiles(dir).OrderBy(Function(m) IO.File.GetLastWriteTimeUtc(m)).Select(Function(m) IO.File.ReadAllText(m)).Where(Function(m) m.Contains(address)).ToList()
    End Function

End Module
