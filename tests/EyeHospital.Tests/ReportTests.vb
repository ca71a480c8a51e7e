Imports System.IO
Imports System.Data.SqlServerCe

''' <summary>Test > ReportMS (frmtest) and Utility > PDF Joiner (addpdf).</summary>
Public Class ReportTests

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
        Dim shown = Function() f.ReportViewer1.Controls(0).Text
        f.Button1.PerformClick()
        Assert.That(shown(), Does.Contain("t_report_header"))

        For Each v In {"", "MRD-1", Date.Today.ToString("dd MMM yyyy"), "", "", "", "", "", "", "", "Cash"}
            f.lvParm.Items.Add(New ListViewItem({"", "", v}))
        Next
        f.Button2.PerformClick()
        Assert.That(shown(), Does.Contain("patient_name: Asha").And.Contain("payment_mode: Cash"))

        Dim areas As Integer = Query("Select * from m_area").Rows.Count
        f.Button4.PerformClick()
        Assert.That(Query("Select * from m_area").Rows.Count, [Is].EqualTo(areas + 13))

        f.Button3.PerformClick()
        Assert.That(f.TextBox1.Font.Size, [Is].EqualTo(18))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub PdfJoinerJoinsEveryPageOfTheChosenFiles()
        Dim dir As String = ScratchFolder()
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Dim files As New List(Of String)
        For Each pages In {2, 3}
            Dim name As String = Path.Combine(dir, pages & ".pdf")
            Dim doc As New iTextSharp.text.Document()
            iTextSharp.text.pdf.PdfWriter.GetInstance(doc, New FileStream(name, FileMode.Create))
            doc.Open()
            For p As Integer = 1 To pages
                doc.NewPage()
                doc.Add(New iTextSharp.text.Paragraph("page " & p))
            Next
            doc.Close()
            files.Add(name)
        Next

        Dim f As New addpdf()
        f.Show()
        f.ListBox1.Items.AddRange(files.ToArray())
        Dim output As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "Output.pdf")
        Assert.That(HandedToBrowser(AddressOf f.Button2.PerformClick), [Is].EqualTo({output}))
        Assert.That(New iTextSharp.text.pdf.PdfReader(output).NumberOfPages, [Is].EqualTo(5))
        Assert.That(Messages, [Is].Empty)
    End Sub

End Class
