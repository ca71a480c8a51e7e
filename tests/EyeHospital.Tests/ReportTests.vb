Imports System.IO
Imports System.Data.SqlServerCe

''' <summary>Test > ReportMS (frmtest) and Utility > PDF Joiner (addpdf).</summary>
Public Class ReportTests

    ''' <summary>
    ''' Each test works on its own copy of the template database, so the patient inserted below is
    ''' the only row this test adds to t_patient.
    ''' </summary>
    <SetUp> Public Sub SetUp()
        UseScratchDatabase()
    End Sub

    <TearDown> Public Sub TearDown()
        CloseForms()
    End Sub

    <Test> Public Sub ReportMSShowsTheHeaderTheRegistrationAndItsTools()
        Dim conn As New SqlCeConnection(MCP.cn())
        Dim cmd As New SqlCeCommand("Insert into t_patient (patient_name, mrd_no, enquiry_date) Values ('Asha', 'MRD-1', @d)", conn)
        cmd.Parameters.AddWithValue("@d", Date.Today)
        conn.Open() : cmd.ExecuteNonQuery() : conn.Close()

        Dim f As New frmtest()
        f.Show()
        Pump()
        ' The lambda reads the viewer's first child control each time it is called, so each
        ' assertion sees what the latest button click rendered.
        Dim shown = Function() f.ReportViewer1.Controls(0).Text
        f.Button1.PerformClick()
        Assert.That(shown(), Does.Contain("t_report_header"))

        ' Eleven rows fill the third column of lvParm: the second holds the MRD number, the third
        ' today's date as "dd MMM yyyy", and the last the payment mode the report is expected to
        ' show.
        For Each v In {"", "MRD-1", Date.Today.ToString("dd MMM yyyy"), "", "", "", "", "", "", "", "Cash"}
            f.lvParm.Items.Add(New ListViewItem({"", "", v}))
        Next
        f.Button2.PerformClick()
        Assert.That(shown(), Does.Contain("patient_name: Asha").And.Contain("payment_mode: Cash"))

        ' The area count is taken before Button4 runs, so the assertion checks that exactly 13
        ' rows were added, whatever the default data holds.
        Dim areas As Integer = Query("Select * from m_area").Rows.Count
        f.Button4.PerformClick()
        Assert.That(Query("Select * from m_area").Rows.Count, [Is].EqualTo(areas + 13))

        f.Button3.PerformClick()
        Assert.That(f.TextBox1.Font.Size, [Is].EqualTo(18))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub PdfJoinerJoinsEveryPageOfTheChosenFiles()
        Dim dir As String = ScratchFolder()
        ' The Desktop folder may not exist on a test machine, and the joiner's Output.pdf is
        ' expected there.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Dim files As New List(Of String)
        ' The fifth file has a form field.
        For Each pages In {2, 3, 1, 4, 1}
            ' Files are named 0.pdf to 4.pdf by position, so files(i) has the i-th page count from
            ' the list.
            Dim name As String = Path.Combine(dir, files.Count & ".pdf")
            Using stream As New FileStream(name, FileMode.Create)
                Dim doc As New iTextSharp.text.Document()
                Dim w = iTextSharp.text.pdf.PdfWriter.GetInstance(doc, stream)
                doc.Open()
                For p As Integer = 1 To pages
                    doc.NewPage()
                    doc.Add(New iTextSharp.text.Paragraph("page " & p))
                Next
                ' Only the fifth file (files.Count = 4) gets a text field annotation.
                If files.Count = 4 Then w.AddAnnotation(New iTextSharp.text.pdf.TextField(w, New iTextSharp.text.Rectangle(50, 700, 250, 720), "name").GetTextField())
                doc.Close()
            End Using
            files.Add(name)
        Next

        ' Three joins in one run of the screen: each overwrites the previous Output.pdf. The third
        ' starts with the file that has a form.
        Dim f As New addpdf()
        f.Show()
        Dim output As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "Output.pdf")
        ' Each pick pairs the chosen files with the expected page total: 2+3=5, 3+1+4=8 and 1+2=3.
        For Each pick In {({files(0), files(1)}, 5), ({files(1), files(2), files(3)}, 8), ({files(4), files(0)}, 3)}
            f.ListBox1.Items.Clear()
            f.ListBox1.Items.AddRange(pick.Item1)
            ' Button2 must hand exactly one path, the Desktop Output.pdf, to the browser, and
            ' HandedToBrowser waits up to 20 seconds for it.
            Assert.That(HandedToBrowser(AddressOf f.Button2.PerformClick), [Is].EqualTo({output}))
            Dim reader As New iTextSharp.text.pdf.PdfReader(output)
            Assert.That(reader.NumberOfPages, [Is].EqualTo(pick.Item2))
            reader.Close()
            ' A join passes only if no message box appeared while it ran.
            Assert.That(Messages, [Is].Empty)
        Next
    End Sub

End Class
