Imports System.Data.SqlServerCe

''' <summary>
''' Maintains manufacturer codes and names in m_manufacturer_company, where rows are keyed by slno
''' rather than id. The text of lbl_Mode decides whether the edit and delete buttons act.
''' </summary>
Public Class frmManufacturer
    ''' <summary>
    ''' One connection per form instance, opened around each command and closed right after it.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    Private Sub frmManufacturer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The reload on open proposes a serial number and an equal company code before the first
        ' save.
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' Both code and name need text, and the first empty one is marked with the error icon.
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand
                ' slno is not sent, so the table assigns the key and the proposed number shown in
                ' txtRecordID is not stored by this insert.
                cmd.CommandText = "Insert into m_manufacturer_company(company_code, company_name) Values (@company_code, @company_name)"
                cmd.Connection = Connnayan_hospital
                With cmd.Parameters
                    .AddWithValue("@company_code", txtCompanyCode.Text)
                    .AddWithValue("@company_name", txtCompanyName.Text)
                End With
                ' The connection is opened only when closed, so one left open by an earlier failed
                ' command is reused.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ClearAll(Me)
                Refresh_LV()
            End If
        Catch ex As Exception
            ' A failure shows the message and the full exception text, and the typed values stay
            ' because the clear and reload are skipped.
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Without a picked row the click does nothing, since the proposed number in "Add" mode
            ' is not a stored slno.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim cmd As New SqlCeCommand
                    cmd.CommandText = "UPDATE m_manufacturer_company  SET  company_code= @company_code, company_name= @company_name where  slno = @slno"
                    cmd.Connection = Connnayan_hospital
                    With cmd.Parameters
                        .AddWithValue("@company_code", txtCompanyCode.Text)
                        .AddWithValue("@company_name", txtCompanyName.Text)
                        ' Val turns the shown "004" into 4. Text with no leading digits gives 0.
                        .AddWithValue("@slno", CInt(Val(txtRecordID.Text)))
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    cmd.ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    ClearAll(Me)
                    Refresh_LV()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            ' The row is deleted at once by its slno, with no confirmation and no Try around the
            ' call.
            Dim cmd As New SqlCeCommand("delete from m_manufacturer_company where slno = @slno", Connnayan_hospital)
            cmd.Parameters.AddWithValue("@slno", CInt(Val(txtRecordID.Text)))
            If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
            cmd.ExecuteNonQuery()
            Connnayan_hospital.Close()
            ClearAll(Me)
            Refresh_LV()
        End If
    End Sub

    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' The next serial is padded to three digits, so 4 shows as 004.
        txtRecordID.Text = Format(GetMaxIDPlus1("slno", "m_manufacturer_company", Connnayan_hospital, Nothing), "000")
        ' The proposed company code is the same text as the record id, for example "004", with no
        ' prefix. The user may type over it before saving.
        txtCompanyCode.Text = txtRecordID.Text
        ' The columns are slno, code and name, the order the widths and the selection handler use.
        Fill_ListView(STRSQL.m_manufacturer_company(Nothing), "Record ID", lv_m_manufacturer_company, Connnayan_hospital)
        With lv_m_manufacturer_company
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 250
        End With
    End Sub

    Private Sub lv_m_manufacturer_company_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_m_manufacturer_company.SelectedIndexChanged
        ' The event fires on deselection too, so the count check guards SelectedItems(0).
        If lv_m_manufacturer_company.SelectedItems.Count <> 0 Then
            Dim Item As ListViewItem = lv_m_manufacturer_company.SelectedItems(0)
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = Item.SubItems(0).Text
            ' The stored code replaces the proposed one, so an edit keeps the row's code unless it
            ' is retyped.
            txtCompanyCode.Text = Item.SubItems(1).Text
            txtCompanyName.Text = Item.SubItems(2).Text
        End If
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ' Clearing first and reloading second leaves "Add" mode with a fresh serial and code.
        ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ' Cancel returns to "Add" mode exactly as refresh does.
        ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Function Check_txtCompanyCode() As Boolean
        ' passed starts as False, so only a box with at least one character, even a space, sets it
        ' to True.
        Dim passed As Boolean = False
        If txtCompanyCode.Text.Length > 0 Then
            err1.SetError(txtCompanyCode, String.Empty)
            passed = True
        Else
            err1.SetError(txtCompanyCode, "This field is required.")
        End If
        Return passed
    End Function

    Function Check_txtCompanyName() As Boolean
        Dim passed As Boolean = False
        If txtCompanyName.Text.Length > 0 Then
            err1.SetError(txtCompanyName, String.Empty)
            passed = True
        Else
            err1.SetError(txtCompanyName, "This field is required.")
        End If
        Return passed
    End Function

    Function Validate_Entry() As Boolean
        ' The early return means the name is not checked, and its icon is left as it was, while
        ' the code is empty.
        If Check_txtCompanyCode() = False Then Return False
        If Check_txtCompanyName() = False Then Return False
        Return True
    End Function
End Class
