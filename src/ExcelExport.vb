Imports ClosedXML.Excel

''' <summary>
''' Writes a DataSet to an Excel workbook with ClosedXML: one sheet per DataTable, named by its
''' TableName, holding a header row of column names and then the rows.
''' </summary>
Public Class ExcelExport

    ''' <summary>
    ''' Saves ds as directory &amp; fileName &amp; ".xlsx", creating the directory first. directory
    ''' must end in a path separator, as Report_Directory does.
    ''' </summary>
    Public Shared Sub DataSetToExcel(ByVal ds As DataSet, ByVal directory As String, ByVal fileName As String)
        IO.Directory.CreateDirectory(directory)
        Using wb As New XLWorkbook()
            For Each dt As DataTable In ds.Tables
                wb.Worksheets.Add(dt.TableName).Cell(1, 1).InsertTable(dt, False)
            Next
            wb.SaveAs(directory & fileName & ".xlsx")
        End Using
    End Sub

End Class
