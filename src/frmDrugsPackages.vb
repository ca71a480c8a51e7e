' Maintains rows of t_drugs_with_packages in a SQL Server Compact database, linking a package to a
' drug with a serial and an instruction. A package combo, filled at load from m_package_list,
' filters the lower list. A search list above it supplies the drug code and name for a new row.
' Picking a row in the lower list sets lbl_Mode to "Edit / Delete", which the edit and delete
' handlers require; Refresh_LV sets it back to "Add" and proposes the next record ID. Every
' handler and helper call here shares one connection field.
Imports System.Data.SqlServerCe
Public Class frmDrugsPackages
    ''' <summary>
    ''' Shared by every command and helper call in the form. Each command here opens it only if it
    ''' is closed and closes it afterwards, including on error, so the next handler finds it closed.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn)
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            If Validate_Entry() = True Then
                ' The package text is kept because MCP.ClearAll wipes the form. It is written back
                ' at the end so the user stays on the same package for the next entry.
                Dim PackageName As String = cmbPackage.Text
                Dim cmd As New SqlCeCommand
                With cmd
                    .CommandText = "Insert into t_drugs_with_packages(package_code, package_name, serial, drug_code, drug_name, instruction) Values " & _
                    "(@package_code, @package_name, @serial, @drug_code, @drug_name, @instruction)"

                    .Connection = Connnayan_hospital
                    With .Parameters
                        ' Package code and name come from the combo's selected KeyValuePair, not
                        ' from txtPackageCode, so the visible code box does not decide what is
                        ' saved.
                        .AddWithValue("@package_code", DirectCast(cmbPackage.SelectedItem, KeyValuePair(Of String, String)).Key)
                        .AddWithValue("@package_name", DirectCast(cmbPackage.SelectedItem, KeyValuePair(Of String, String)).Value)
                        .AddWithValue("@serial", txtSerial.Text)
                        .AddWithValue("@drug_code", txtDrugCode.Text)
                        .AddWithValue("@drug_name", txtDrugName.Text)
                        .AddWithValue("@instruction", txtInstruction.Text)
                    End With
                    ' Opening an already open SqlCeConnection throws InvalidOperationException,
                    ' hence the state check before Open.
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    .ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record Save")
                    MCP.ClearAll(Me)
                    Refresh_LV()
                    cmbPackage.Text = PackageName
                End With
            End If
        Catch ex As Exception
            ' Closing here puts the shared connection back in the closed state that the next
            ' handler's check expects.
            Connnayan_hospital.Close()
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' In "Add" mode the click does nothing; the mode changes only when a row is picked in
            ' lvDrugsList. The update is keyed on txtRecordID, which that pick fills from the
            ' row's first column.
            If lbl_Mode.Text = "Edit / Delete" AndAlso Validate_Entry() = True Then
                Dim PackageName As String = cmbPackage.Text
                Dim cmd As New SqlCeCommand
                With cmd
                    .CommandText = "UPDATE t_drugs_with_packages  SET  " & _
                    "package_code=  @package_code," & _
                    "package_name=  @package_name," & _
                    "serial=  @serial," & _
                    "drug_code=  @drug_code," & _
                    "drug_name=  @drug_name," & _
                    "instruction=  @instruction where id = @id"
                    .Connection = Connnayan_hospital
                    With .Parameters
                        .AddWithValue("@package_code", DirectCast(cmbPackage.SelectedItem, KeyValuePair(Of String, String)).Key)
                        .AddWithValue("@package_name", DirectCast(cmbPackage.SelectedItem, KeyValuePair(Of String, String)).Value)
                        .AddWithValue("@serial", txtSerial.Text)
                        .AddWithValue("@drug_code", txtDrugCode.Text)
                        .AddWithValue("@drug_name", txtDrugName.Text)
                        .AddWithValue("@instruction", txtInstruction.Text)
                        .AddWithValue("@id", txtRecordID.Text)
                    End With
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    .ExecuteNonQuery()
                    Connnayan_hospital.Close()
                    MsgBox("Record updated successfully.")
                    MCP.ClearAll(Me)
                    Refresh_LV()
                    cmbPackage.Text = PackageName
                End With
            End If
        Catch ex As Exception
            Connnayan_hospital.Close()
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub
    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        ' Only the record ID is used, so no field validation runs before the delete.
        If lbl_Mode.Text = "Edit / Delete" Then
            Dim PackageName As String = cmbPackage.Text
            Try
                Dim cmd As New SqlCeCommand
                With cmd
                    .CommandText = "delete from t_drugs_with_packages where id = @id"
                    .Connection = Connnayan_hospital
                    .Parameters.AddWithValue("@id", txtRecordID.Text)
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    .ExecuteNonQuery()
                    Connnayan_hospital.Close()
                End With
            Catch ex As Exception
                Connnayan_hospital.Close()
                MsgBox(ex.Message & ex.ToString)
            End Try
            ' These steps sit outside the Try, so they run even when the delete failed and the
            ' form still returns to Add mode.
            MCP.ClearAll(Me)
            Refresh_LV()
            cmbPackage.Text = PackageName
        End If
    End Sub
    ''' <summary>
    ''' Resets the form to Add mode: serial becomes read-only and the proposed ID is padded by
    ''' Format to at least three digits, so 7 shows as "007" while 1234 stays "1234". It then
    ''' reloads the list with Nothing in place of the where clause that
    ''' cmbPackage_SelectedIndexChanged passes.
    ''' </summary>
    Sub Refresh_LV()

        lbl_Mode.Text = "Add"
        txtSerial.ReadOnly = True
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_drugs_with_packages", Connnayan_hospital, Nothing), "000")
        LV(STRSQL.t_drugs_with_packages(Nothing))
    End Sub
    ''' <summary>
    ''' Fills lvDrugsList through MCP_CE.Fill_ListView and then sets seven column widths. The query
    ''' must therefore yield at least seven columns, in the order that
    ''' lvDrugsList_SelectedIndexChanged reads by index.
    ''' </summary>
    Sub LV(ByVal SQL As String)
        MCP_CE.Fill_ListView(SQL, "Record ID", lvDrugsList, Connnayan_hospital)
        With lvDrugsList
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 50
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 200
        End With
    End Sub
    ''' <summary>
    ''' Copies the picked row into the editors by position: 0 ID, 1 package code, 2 package name, 3
    ''' serial, 4 drug code, 5 drug name, 6 instruction. This is the only place where the serial box
    ''' becomes editable.
    ''' </summary>
    Private Sub lvDrugsList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvDrugsList.SelectedIndexChanged
        If lvDrugsList.SelectedItems.Count = 0 Then Exit Sub
        With lvDrugsList.SelectedItems(0)
            lbl_Mode.Text = "Edit / Delete"
            txtRecordID.Text = .SubItems(0).Text
            txtPackageCode.Text = .SubItems(1).Text
            cmbPackage.Text = .SubItems(2).Text
            txtSerial.Text = .SubItems(3).Text
            txtDrugCode.Text = .SubItems(4).Text
            txtDrugName.Text = .SubItems(5).Text
            txtInstruction.Text = .SubItems(6).Text
        End With
        txtSerial.ReadOnly = False
    End Sub
    ''' <summary>
    ''' The combo is filled with code/name pairs, which the handlers below read back as
    ''' KeyValuePair(Of String, String).
    ''' </summary>
    Private Sub frmDrugsPackages_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MCP_CE.Fill_Combo(cmbPackage, "package_code", "package_name", "m_package_list", "", Connnayan_hospital)
        Refresh_LV()
    End Sub
    Private Sub cmbPackage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPackage.SelectedIndexChanged
        ' An empty combo text skips the update, so no cast of SelectedItem is attempted.
        If cmbPackage.Text.Length > 0 Then
            txtPackageCode.Text = DirectCast(cmbPackage.SelectedItem, KeyValuePair(Of String, String)).Key
            ' The serial comes from GetCountPlus1 with a clause matching both the package and the
            ' current drug code. Single quotes are doubled, so a code O'B becomes O''B inside the
            ' SQL literal.
            txtSerial.Text = MCP_CE.GetCountPlus1("t_drugs_with_packages", " where package_code = '" & Replace(DirectCast(cmbPackage.SelectedItem, KeyValuePair(Of String, String)).Key, "'", "''") & "' and drug_code = '" & Replace(txtDrugCode.Text, "'", "''") & "'", Connnayan_hospital)
            LV(STRSQL.t_drugs_with_packages(" where package_code = '" & Replace(DirectCast(cmbPackage.SelectedItem, KeyValuePair(Of String, String)).Key, "'", "''") & "'"))
        End If
    End Sub
    Private Sub cmbAlphabet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAlphabet.SelectedIndexChanged
        ' Filters the search list by the chosen letter through clsLV.m_druglists; the clause uses
        ' alias a, so that helper's query must define it.
        clsLV.m_druglists(" where a.alphabet = '" & cmbAlphabet.Text & "'", lvSearchDrugsList, Connnayan_hospital)
    End Sub
    Private Sub txtSearchDrugCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchDrugCode.TextChanged
        ' Runs on every keystroke and compares for equality, so the list shows rows only once the
        ' typed text equals a whole drug code.
        clsLV.m_druglists(" where a.drug_code = '" & Replace(txtSearchDrugCode.Text, "'", "''") & "'", lvSearchDrugsList, Connnayan_hospital)
    End Sub
    Private Sub txtSearchDrugName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchDrugName.TextChanged
        ' Wrapping the text in % gives a substring match. An empty box yields '%%', which matches
        ' every non-null name.
        clsLV.m_druglists(" where a.drug_name Like '%" & Replace(txtSearchDrugName.Text, "'", "''") & "%'", lvSearchDrugsList, Connnayan_hospital)
    End Sub
    ''' <summary>
    ''' Picking a search result switches back to "Add" mode, so edit and delete stay inactive until
    ''' a row in the lower list is picked again.
    ''' </summary>
    Private Sub lvSearchDrugsList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvSearchDrugsList.SelectedIndexChanged
        If lvSearchDrugsList.SelectedItems.Count = 0 Then Exit Sub
        With lvSearchDrugsList.SelectedItems(0)
            lbl_Mode.Text = "Add"
            txtDrugCode.Text = .SubItems(3).Text
            txtDrugName.Text = .SubItems(4).Text
            ' The serial is recomputed only when a package is already chosen, because the count
            ' clause needs the package code.
            If cmbPackage.Text.Length > 0 Then
                txtSerial.Text = MCP_CE.GetCountPlus1("t_drugs_with_packages", " where package_code = '" & Replace(DirectCast(cmbPackage.SelectedItem, KeyValuePair(Of String, String)).Key, "'", "''") & "' and drug_code = '" & Replace(txtDrugCode.Text, "'", "''") & "'", Connnayan_hospital)

            End If
        End With

    End Sub

    ''' <summary>
    ''' Same reset as Cancel: clears every field and returns to Add mode with a fresh proposed ID.
    ''' </summary>
    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

#Region "Keypress"

    ''' <summary>
    ''' The Enter key moves focus along the chain: record ID, package, package code, serial, drug
    ''' code, drug name, instruction.
    ''' </summary>
    Private Sub txtRecordID_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecordID.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then cmbPackage.Focus()
    End Sub

    Private Sub cmbPackage_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbPackage.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtPackageCode.Focus()
    End Sub

    Private Sub txtPackageCode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPackageCode.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtSerial.Focus()
    End Sub

    Private Sub txtSerial_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSerial.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtDrugCode.Focus()
    End Sub

    Private Sub txtDrugCode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDrugCode.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtDrugName.Focus()
    End Sub

    Private Sub txtDrugName_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDrugName.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then txtInstruction.Focus()
    End Sub
#End Region

    ''' <summary>
    ''' Each Check_ function tests only text length, so spaces pass. A non-empty field clears its
    ''' ErrorProvider icon with String.Empty; an empty one shows "This field is required.".
    ''' </summary>
    Function Check_txtRecordID() As Boolean
        Dim MyInt As Integer = txtRecordID.Text.Length
        If MyInt > 0 Then
            err1.SetError(txtRecordID, String.Empty)
            Return True
        Else
            err1.SetError(txtRecordID, "This field is required.")
            Return False
        End If
    End Function
    Function Check_cmbPackage() As Boolean
        Dim MyInt As Integer = cmbPackage.Text.Length
        If MyInt > 0 Then
            err1.SetError(cmbPackage, String.Empty)
            Return True
        Else
            err1.SetError(cmbPackage, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtPackageCode() As Boolean
        Dim MyInt As Integer = txtPackageCode.Text.Length
        If MyInt > 0 Then
            err1.SetError(txtPackageCode, String.Empty)
            Return True
        Else
            err1.SetError(txtPackageCode, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtSerial() As Boolean
        Dim MyInt As Integer = txtSerial.Text.Length
        If MyInt > 0 Then
            err1.SetError(txtSerial, String.Empty)
            Return True
        Else
            err1.SetError(txtSerial, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtDrugCode() As Boolean
        Dim MyInt As Integer = txtDrugCode.Text.Length
        If MyInt > 0 Then
            err1.SetError(txtDrugCode, String.Empty)
            Return True
        Else
            err1.SetError(txtDrugCode, "This field is required.")
            Return False
        End If
    End Function
    Function Check_txtDrugName() As Boolean
        Dim MyInt As Integer = txtDrugName.Text.Length
        If MyInt > 0 Then
            err1.SetError(txtDrugName, String.Empty)
            Return True
        Else
            err1.SetError(txtDrugName, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' AndAlso stops at the first failing check, so only the first empty field in this order gets
    ''' an error icon while later fields keep their previous icon. The instruction box is not
    ''' checked and may be saved empty.
    ''' </summary>
    Function Validate_Entry() As Boolean
        If Check_txtRecordID() = True AndAlso
        Check_cmbPackage() = True AndAlso
        Check_txtPackageCode() = True AndAlso
        Check_txtSerial() = True AndAlso
        Check_txtDrugCode() = True Then
            If Check_txtDrugName() = True Then
                Return True
            Else
                Return False
            End If
        End If
        Return False
    End Function
End Class
