' Keeps one report-header row in a SQL Server CE table, edited through five header-line text boxes
' and a hospital name. On load, the row with id 1 fills the boxes and ticks the checkbox. Saving
' looks up the id held in txtRecordID and updates that row if it exists, or inserts a new one
' otherwise. Unticking the checkbox deletes every row and reseeds the identity column, so the next
' insert gets id 1 again, which is the id the load reads. Every method shares the one connection
' field, opening it only when it is closed.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Public Class frmReportHeader
    Private Connnayan_hospital As New SqlCeConnection(MCP.cn)

    Private Sub frmReportHeader_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' This is the id the Save button later looks up and updates.
        txtRecordID.Text = 1
        txtHospitalName.Text = PC.Hospital_Name
        Fill_textbox()
    End Sub

    ''' <summary>
    ''' Setting Checked to False here raises CheckedChanged when the box was ticked, which runs the
    ''' delete on an already empty table.
    ''' </summary>
    Sub Fill_textbox()
        Dim dt As New DataTable
        dt = MCP_CE.GetDataTable("Select * from [t_report_header] where id = 1", Connnayan_hospital)
        If dt.Rows.Count > 0 Then
            txtHeaderLine1.Text = dt.Rows(0)("header_line_1")
            txtHeaderLine2.Text = dt.Rows(0)("header_line_2")
            txtHeaderLine3.Text = dt.Rows(0)("header_line_3")
            txtHeaderLine4.Text = dt.Rows(0)("header_line_4")
            txtHeaderLine5.Text = dt.Rows(0)("header_line_5")
            chkShowHeader.Checked = True
        Else
            chkShowHeader.Checked = False
            txtHeaderLine1.Text = ""
            txtHeaderLine2.Text = ""
            txtHeaderLine3.Text = ""
            txtHeaderLine4.Text = ""
            txtHeaderLine5.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' No id is supplied, so the identity column assigns it; after a reset the first insert gets id
    ''' 1.
    ''' </summary>
    Public Sub Insert_Record()
        Dim cmd As New SqlCeCommand
        Try
            cmd.CommandText = "Insert into [t_report_header] ([hospital_name], [header_line_1], [header_line_2], [header_line_3], [header_line_4], [header_line_5]) Values (@hospital_name, @header_line_1, @header_line_2, @header_line_3, @header_line_4, @header_line_5)"
            cmd.Connection = Connnayan_hospital
            With cmd.Parameters
                .AddWithValue("@hospital_name", txtHospitalName.Text)
                .AddWithValue("@header_line_1", txtHeaderLine1.Text)
                .AddWithValue("@header_line_2", txtHeaderLine2.Text)
                .AddWithValue("@header_line_3", txtHeaderLine3.Text)
                .AddWithValue("@header_line_4", txtHeaderLine4.Text)
                .AddWithValue("@header_line_5", txtHeaderLine5.Text)
            End With
            If Connnayan_hospital.State = ConnectionState.Closed Then
                Connnayan_hospital.Open()
            End If
            cmd.ExecuteNonQuery()
            ' Exit Sub still runs the Finally block, so the connection is closed again there.
            Connnayan_hospital.Close()
            MsgBox("Record Save")
            Exit Sub
        Catch myerror As Exception
            MsgBox(myerror.Message & myerror.ToString)
        Finally
            cmd.Dispose()
            Connnayan_hospital.Close()
        End Try
    End Sub
    Public Sub Update_Record()
        Dim cmd As New SqlCeCommand
        Try
            cmd.CommandText = "UPDATE [t_report_header] " & _
            " SET  [hospital_name]= @hospital_name, [header_line_1]= @header_line_1, [header_line_2]= @header_line_2, [header_line_3]= @header_line_3, [header_line_4]= @header_line_4, [header_line_5]= @header_line_5" & _
            " where  id = @id"
            cmd.Connection = Connnayan_hospital
            With cmd.Parameters
                .AddWithValue("@hospital_name", txtHospitalName.Text)
                .AddWithValue("@header_line_1", txtHeaderLine1.Text)
                .AddWithValue("@header_line_2", txtHeaderLine2.Text)
                .AddWithValue("@header_line_3", txtHeaderLine3.Text)
                .AddWithValue("@header_line_4", txtHeaderLine4.Text)
                .AddWithValue("@header_line_5", txtHeaderLine5.Text)
                ' Val stops at the first non-numeric character, so text such as "abc" gives id 0
                ' and the update matches no row.
                .AddWithValue("@id", CInt(Val(txtRecordID.Text)))
            End With
            If Connnayan_hospital.State = ConnectionState.Closed Then
                Connnayan_hospital.Open()
            End If
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
            MsgBox("Record updated successfully.")
            Return
        Catch myerror As Exception
            MsgBox(myerror.Message & myerror.ToString)
        Finally
            cmd.Dispose()
            Connnayan_hospital.Close()
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim dt As New DataTable
        ' Val returns a Double, so "1" builds "where id = 1". No row leads to an insert rather
        ' than an update.
        dt = MCP_CE.GetDataTable("Select * from [t_report_header] where id = " & Val(txtRecordID.Text) & "", Connnayan_hospital)
        If dt.Rows.Count > 0 Then
            Update_Record()
        Else
            Insert_Record()
        End If

    End Sub

    Private Sub chkShowHeader_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowHeader.CheckedChanged
        ' Only Unchecked acts; ticking the box, including the tick Fill_textbox sets, does nothing
        ' here.
        Select Case chkShowHeader.CheckState
            Case CheckState.Unchecked
                MCP_CE.ExcuteQuery("delete from t_report_header", Connnayan_hospital)
                ' Resets the seed to 1 so the next inserted row gets id 1 and matches the id
                ' Fill_textbox reads.
                MCP_CE.ExcuteQuery("ALTER TABLE [t_report_header] ALTER COLUMN [Id] IDENTITY (1, 1)", Connnayan_hospital)
                ' The table is now empty, so this clears the text boxes.
                Fill_textbox()
        End Select


    End Sub
End Class
