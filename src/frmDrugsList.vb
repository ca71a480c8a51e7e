Imports System.Data.SqlServerCe
Public Class frmDrugsList
    ''' <summary>
    ''' Shared by every handler on the form; the insert and update paths open it only when it is
    ''' closed and close it after the command, while the list and count helpers receive it as an
    ''' argument.
    ''' </summary>
    Dim Connnayan_hospital As New System.Data.SqlServerCe.SqlCeConnection(MCP.cn())

    Private Sub frmDrugsList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_LV()
    End Sub

    ''' <summary>
    ''' Putting the mode label back to "Add" here means any refresh ends Edit / Delete mode, so Edit
    ''' and Delete stop working until a list row is chosen again. With a letter chosen, the list
    ''' shows only that letter's rows in serial order; otherwise it shows every row ordered by
    ''' letter.
    ''' </summary>
    Sub Refresh_LV()
        lbl_Mode.Text = "Add"

        If cmbAlphabet.Text.Length > 0 Then
            Fill_ListView(m_druglists(" where a.alphabet = '" & cmbAlphabet.Text & "' order by a.serial"), "Record ID", lvDrugsList, Connnayan_hospital)
        Else
            Fill_ListView(m_druglists(" order by a.alphabet"), "Record ID", lvDrugsList, Connnayan_hospital)
        End If
    End Sub

    Private Sub cmbAlphabet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAlphabet.SelectedIndexChanged
        Dim Running_No As Integer
        ' The next serial for the chosen letter comes from a count over rows with that letter. For
        ' example, if the count helper gives 7 for letter A, the serial box shows 7 and the code
        ' becomes A0007, because the "0000" format pads the number to four digits.
        Running_No = GetCountPlus1("m_druglists", " where alphabet = '" & cmbAlphabet.Text & "'", Connnayan_hospital)
        txtSlNo.Text = Running_No
        txtDrugCode.Text = cmbAlphabet.Text & Format(Running_No, "0000")
        ' The refresh also returns the form to Add mode, which is why a row selection must set the
        ' mode after the letter.
        Refresh_LV()
    End Sub

    Private Sub cmbAlphabet_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbAlphabet.KeyPress
        ' Pressing Enter in each field moves focus to the next one: letter, drug name, generic
        ' name, brand name, used for, and finally source.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            txtDrugName.Focus()
        End If
    End Sub

    Private Sub txtDrugName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDrugName.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            txtGenericName.Focus()
        End If
    End Sub

    Private Sub txtGenericName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGenericName.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            txtBrandName.Focus()
        End If
    End Sub

    Private Sub txtBrandName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBrandName.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            txtUsedFor.Focus()
        End If
    End Sub

    Private Sub txtUsedFor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUsedFor.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            txtSource.Focus()
        End If
    End Sub

    Function Check_cmbAlphabet() As Boolean
        Dim len As Integer = cmbAlphabet.Text.Length
        If len > 0 Then
            err1.SetError(cmbAlphabet, String.Empty)
            Return True
        End If
        ' When the text is empty, the function ends without a Return, so the Boolean result is
        ' False.
        err1.SetError(cmbAlphabet, "This field is required.")
    End Function

    Function Check_txtDrugName() As Boolean
        Dim len As Integer = txtDrugName.Text.Length
        If len > 0 Then
            err1.SetError(txtDrugName, String.Empty)
            Return True
        End If
        err1.SetError(txtDrugName, "This field is required.")
    End Function

    ''' <summary>
    ''' The checks run one after another. If the letter is missing, the drug name is not checked, so
    ''' its error marker keeps whatever state it had before. With no Return reached, the result is
    ''' False.
    ''' </summary>
    Function Validate_Entry() As Boolean
        If Check_cmbAlphabet() = True Then
            If Check_txtDrugName() = True Then
                Return True
            End If
        End If
    End Function

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Try
            ' The letter is kept before the form is cleared, so it can be set again afterwards.
            ' Setting it again brings back the next serial, the code and the filtered list for the
            ' same letter.
            Dim AlphabetText As String = cmbAlphabet.Text
            If Validate_Entry() = True Then
                Dim cmd As New SqlCeCommand
                cmd.CommandText = "Insert into m_druglists(alphabet, serial, drug_code, drug_name, generic_name, brand_name, used_for, source) Values (@alphabet, @serial, @drug_code, @drug_name, @generic_name, @brand_name, @used_for, @source)"
                cmd.Connection = Connnayan_hospital

                With cmd.Parameters
                    .AddWithValue("@alphabet", cmbAlphabet.Text)
                    ' Serial and code are saved as they appear in the boxes, so they are the
                    ' values last set by the letter change or by a row selection.
                    .AddWithValue("@serial", txtSlNo.Text)
                    .AddWithValue("@drug_code", txtDrugCode.Text)
                    .AddWithValue("@drug_name", txtDrugName.Text)
                    .AddWithValue("@generic_name", txtGenericName.Text)
                    .AddWithValue("@brand_name", txtBrandName.Text)
                    .AddWithValue("@used_for", txtUsedFor.Text)
                    .AddWithValue("@source", txtSource.Text)
                End With
                ' If the command throws, the Close below is skipped and the connection stays open.
                ' The Closed check stops the next save from calling Open a second time.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record Save")
                ClearAll(Me)
                ' The refresh runs before the letter is set again, so the letter change then fills
                ' the list once more, filtered by that letter.
                Refresh_LV()
                cmbAlphabet.Text = AlphabetText
            End If

        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub lvDrugsList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvDrugsList.SelectedIndexChanged
        ' The sub-item positions must match the column order of the filled list: record id,
        ' letter, serial, code, drug name, generic name, brand name, used for, source.
        If lvDrugsList.SelectedItems.Count <> 0 Then
            Dim i As ListViewItem
            i = lvDrugsList.SelectedItems(0)
            txtRecordNo.Text = i.SubItems(0).Text
            ' Setting the letter can raise SelectedIndexChanged, which resets the mode and overwrites
            ' the serial and code with the next free values. The three lines after it set them, so
            ' this line must stay before them.
            cmbAlphabet.Text = i.SubItems(1).Text
            lbl_Mode.Text = "Edit / Delete"
            txtSlNo.Text = i.SubItems(2).Text
            txtDrugCode.Text = i.SubItems(3).Text
            txtDrugName.Text = i.SubItems(4).Text
            txtGenericName.Text = i.SubItems(5).Text
            txtBrandName.Text = i.SubItems(6).Text
            txtUsedFor.Text = i.SubItems(7).Text
            txtSource.Text = i.SubItems(8).Text
            i = Nothing
        End If
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Only a row selection sets this mode, so clicking Edit after a clear or a refresh
            ' does nothing.
            If lbl_Mode.Text = "Edit / Delete" Then
                Dim AlphabetText As String = cmbAlphabet.Text
                Dim cmd As New SqlCeCommand
                cmd.CommandText = "UPDATE m_druglists  SET  alphabet=  @alphabet,serial=  @serial,drug_code=  @drug_code,drug_name=  @drug_name,generic_name=  @generic_name,brand_name=  @brand_name,used_for=  @used_for,source=  @source where id = @id"
                cmd.Connection = Connnayan_hospital

                With cmd.Parameters
                    .AddWithValue("@alphabet", cmbAlphabet.Text)
                    .AddWithValue("@serial", txtSlNo.Text)
                    .AddWithValue("@drug_code", txtDrugCode.Text)
                    .AddWithValue("@drug_name", txtDrugName.Text)
                    .AddWithValue("@generic_name", txtGenericName.Text)
                    .AddWithValue("@brand_name", txtBrandName.Text)
                    .AddWithValue("@used_for", txtUsedFor.Text)
                    .AddWithValue("@source", txtSource.Text)
                    ' CInt throws when the record number box is empty or not numeric. The Catch
                    ' below shows that error in a message box.
                    .AddWithValue("@id", CInt(txtRecordNo.Text))
                End With
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                cmd.ExecuteNonQuery()
                Connnayan_hospital.Close()
                MsgBox("Record updated successfully.")
                ClearAll(Me)
                Refresh_LV()
                cmbAlphabet.Text = AlphabetText

            End If

        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try

    End Sub

    Public Sub Update_Data(ByVal alphabet As String, ByVal serial As Integer, ByVal drug_code As String, ByVal drug_name As String, ByVal generic_name As String, ByVal brand_name As String, ByVal used_for As String, ByVal source As String)

    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ' Clearing the form and refreshing puts it back in Add mode with the list filtered by
        ' whatever letter remains after the clear.
        ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            Dim AlphabetText As String = cmbAlphabet.Text
            ' Val gives 0 when the record number text is empty or not numeric. This path has no
            ' Try, so any error from the query helper reaches the caller. Here the letter is set
            ' again before the refresh, the reverse of the order used by add and edit.
            ExcuteQuery("delete from m_druglists where id = " & Val(txtRecordNo.Text) & "", Connnayan_hospital)
            ClearAll(Me)
            cmbAlphabet.Text = AlphabetText
            Refresh_LV()
        End If
    End Sub
End Class
