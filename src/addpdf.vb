''' <summary>
''' Merges the PDFs the user picks into one file on the desktop and then opens it. Button1 adds each
''' path chosen in the file dialog to ListBox1. Button2 passes those paths, in list order, to
''' CombineMultiplePDFs and then launches the result. CombineMultiplePDFs sets up the output
''' document, file stream and PdfCopy writer while handling the first input. It then copies every
''' page and any form of each input in turn. Errors inside the merge are shown in a message box and
''' do not reach the caller.
''' </summary>
Public Class addpdf

    Public Sub CombineMultiplePDFs(ByVal fileNames() As String, ByVal outFile As String)

        Try
            ' step 1: creation of a document-object
            Dim pageCount As Integer
            Dim I As Integer
            pageCount = 0
            I = 0
            Dim document As iTextSharp.text.Document = Nothing

            ' step 2: 
            Dim writer As iTextSharp.text.pdf.PdfCopy = Nothing
            Dim output As System.IO.FileStream = Nothing
            ' step 3: we open a document

            While I < fileNames.Length
                ' we create a reader for a certain document
                Dim reader As New iTextSharp.text.pdf.PdfReader(fileNames(I))
                ' Named destinations in the source are turned into direct page references, so
                ' links can still find their target pages after the pages are copied.
                reader.ConsolidateNamedDestinations()
                ' step 4: we add content
                Dim J As Integer
                Dim k As Integer
                k = reader.NumberOfPages
                pageCount += k

                ' loop over the pages in that document
                If I = 0 Then
                    document = New iTextSharp.text.Document(reader.GetPageSizeWithRotation(1))
                    output = New System.IO.FileStream(outFile, IO.FileMode.Create)
                    writer = New iTextSharp.text.pdf.PdfCopy(document, output)
                    document.Open()
                End If
                ' PdfReader pages are numbered from 1, so J is incremented before use; with k = 3,
                ' pages 1, 2 and 3 are copied.
                J = 0
                While J < k
                    J = J + 1
                    If writer IsNot Nothing Then
                        Dim page As iTextSharp.text.pdf.PdfImportedPage = writer.GetImportedPage(reader, J)
                        writer.AddPage(page)
                    End If
                End While
                ' The form fields of each input that has them are copied into the merged file as
                ' well.
                Dim form As iTextSharp.text.pdf.PRAcroForm = reader.AcroForm
                If form IsNot Nothing AndAlso writer IsNot Nothing Then
                    writer.CopyAcroForm(reader)

                End If
                I += 1
            End While

            ' step 5: we close the document
            If document IsNot Nothing Then
                document.Close()
                output.Close()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Public Sub New()
        InitializeComponent()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim opd As OpenFileDialog
        opd = OpenFileDialog1
        If opd.ShowDialog() = DialogResult.OK Then
            Me.ListBox1.Items.Add(opd.FileName)
        End If
        opd = Nothing
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try


            Dim FILE_TO_SAVE As String = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Desktop, "Output.pdf")
            Dim items() As String
            ' The ListBox order becomes the page order of the merged PDF.
            items = ListBox1.Items.OfType(Of String).ToArray()
            Me.CombineMultiplePDFs(items, FILE_TO_SAVE)
            ' On Unix the file is handed to xdg-open. Elsewhere the shell opens it with its
            ' associated viewer.
            If Environment.OSVersion.Platform = PlatformID.Unix Then Process.Start("xdg-open", FILE_TO_SAVE) Else System.Diagnostics.Process.Start(FILE_TO_SAVE)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
