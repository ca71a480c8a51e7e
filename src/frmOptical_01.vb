' Records spectacle prescriptions and orders in t_optical for patients registered on the day set
' in dtpDate. Saving a record also moves the patient's registration on in t_patient. Refresh_LV
' puts the form in Add mode and loads two lists: the day's optical rows in lvOptical, and the
' day's patients still in earlier steps in lvPatientList. Picking a patient, or finding one with a
' search box, supplies the MRD number, name and enquiry date that btn_Add_Click writes. Picking an
' optical row switches lbl_Mode to Edit / Delete, which the edit and delete buttons check before
' running.
Imports System.Data.SqlServerCe

Public Class frmOptical_01
    ''' <summary>
    ''' One connection serves the whole form. It is used by the commands here and also passed to
    ''' every helper call, so it may already be open when a command runs.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())
    ''' <summary>
    ''' The enquiry date (style 106 text) of the registration picked in lvPatientList.
    ''' </summary>
    Dim Patient_Enquiry_Date As String

    ''' <summary>
    ''' Fills both lists and the next record ID before any entry, leaving the form in Add mode.
    ''' </summary>
    Private Sub frmOptical_01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Refresh_LV()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        ' The insert and the status update run as separate statements, so if the update fails the
        ' optical row stays written and the error goes to the catch below.
        Try
            If Validate_Entry() Then
                Dim _Conn As New SqlCeCommand
                With _Conn
                    ' Every column except opt_date gets a box's text as typed, so blank eye values
                    ' are stored blank. opt_date takes the full DateTime from dtpDate, including
                    ' the time of day.
                    .CommandText = "Insert into t_optical (opt_date, mrd_no, patient_name, order_no, re_dsph, re_dcyl, re_axis, le_dsph, le_dcyl, le_axis, re_add, le_add, re_pd, le_pd, optical_person, tpd, lens_type, frame_type, lab, serial)" & _
                                   " Values (@opt_date, @mrd_no, @patient_name, @order_no, @re_dsph, @re_dcyl, @re_axis, @le_dsph, @le_dcyl, @le_axis, @re_add, @le_add, @re_pd, @le_pd, @optical_person, @tpd, @lens_type, @frame_type, @lab, @serial)"

                    .Connection = Connnayan_hospital
                    With .Parameters
                        .AddWithValue("@opt_date", dtpDate.Value)
                        .AddWithValue("@mrd_no", txtMRDNo.Text)
                        .AddWithValue("@patient_name", txtPatientName.Text)
                        .AddWithValue("@order_no", txtOrderNo.Text)
                        .AddWithValue("@re_dsph", txtRE_DSPH.Text)
                        .AddWithValue("@re_dcyl", txtRE_DCYL.Text)
                        .AddWithValue("@re_axis", txtRE_AXIS.Text)
                        .AddWithValue("@le_dsph", txtLE_DSPH.Text)
                        .AddWithValue("@le_dcyl", txtLE_DCYL.Text)
                        .AddWithValue("@le_axis", txtLE_AXIS.Text)
                        .AddWithValue("@re_add", txtRE_Add.Text)
                        .AddWithValue("@le_add", txtLE_Add.Text)
                        .AddWithValue("@re_pd", txtRE_PD.Text)
                        .AddWithValue("@le_pd", txtLE_PD.Text)
                        .AddWithValue("@optical_person", txtOpticalPerson.Text)
                        .AddWithValue("@tpd", txtNPD.Text)
                        .AddWithValue("@lens_type", txtLensType.Text)
                        .AddWithValue("@frame_type", txtFrameType.Text)
                        .AddWithValue("@lab", txtLAB.Text)
                        ' serial is worked out by a helper from the t_optical rows whose opt_date,
                        ' as style 106 text (day, short month, four-digit year), equals dtpDate's
                        ' day written as dd MMM yyyy in the invariant culture. Both sides must use
                        ' the same text form or no row matches. It is computed before this insert,
                        ' so the new row is not among those matched.
                        .AddWithValue("@serial", MCP_CE.GetCountPlus1("t_optical", " where CONVERT(nvarchar(15), opt_date, 106)  = '" & dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'", Connnayan_hospital))
                    End With
                    ' Opens only when closed, because opening a connection that is already open
                    ' throws. The helper above shares this same connection.
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    .ExecuteNonQuery()
                    ' This moves the picked registration: the patient row with its MRD number and
                    ' enquiry date, which is dtpDate's day unless it was found by a search.
                    Dim _con As New SqlCeCommand("Update t_patient SET  current_status = 'Step V - Optical' where mrd_no = @mrd_no and CONVERT(nvarchar(15), enquiry_date, 106) = @enquiry_date", Connnayan_hospital)
                    _con.Parameters.AddWithValue("@mrd_no", txtMRDNo.Text)
                    _con.Parameters.AddWithValue("@enquiry_date", Patient_Enquiry_Date)
                    _con.ExecuteNonQuery()
                    Connnayan_hospital.Close()

                    ' Yes hands the entered values to the preview form and closes this one. No
                    ' clears the form and reloads it; the patient just moved to Step V no longer
                    ' meets the patient list's status filter and drops out of it.
                    Select Case MsgBox("Record Saved. Do you want to print it ?", MsgBoxStyle.YesNo, "")
                        Case MsgBoxResult.Yes
                            Fill_Param()
                        Case MsgBoxResult.No
                            MCP.ClearAll(Me)
                            Refresh_LV()
                    End Select
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Clears frmPreview's parameter list first so no values from an earlier report remain. It then
    ''' fills indices 0 to 3, shows the preview and closes this form. The date uses the same dd MMM
    ''' yyyy invariant text as the queries.
    ''' </summary>
    Public Sub Fill_Param()
        frmPreview.lvParm.Items.Clear()
        Call clsCRPT.Fill_Param(0, "Report Name", "Optical")
        Call clsCRPT.Fill_Param(1, "MRD No", txtMRDNo.Text)
        Call clsCRPT.Fill_Param(2, "Date", dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture))
        Call clsCRPT.Fill_Param(3, "Patient Name", txtPatientName.Text)
        frmPreview.Show()
        Me.Close()
    End Sub

    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            ' Only a pick in lvOptical sets Edit / Delete, and Refresh_LV puts the label back to
            ' Add, so after a clear this button does nothing.
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() Then
                    Dim _Conn As New SqlCeCommand
                    With _Conn
                        ' Rewrites every column the insert sets except serial, so a row keeps its
                        ' serial even if opt_date is moved to another day.
                        .CommandText = "UPDATE t_optical  SET  opt_date= @opt_date, mrd_no= @mrd_no, patient_name= @patient_name, order_no= @order_no, re_dsph= @re_dsph, re_dcyl= @re_dcyl, re_axis= @re_axis, le_dsph= @le_dsph, le_dcyl= @le_dcyl, le_axis= @le_axis, re_add= @re_add, le_add= @le_add, re_pd= @re_pd, le_pd= @le_pd, optical_person= @optical_person, tpd= @tpd, lens_type= @lens_type, frame_type= @frame_type, lab= @lab" & _
                                       " where  id = @id"
                        .Connection = Connnayan_hospital
                        With .Parameters
                            .AddWithValue("@opt_date", dtpDate.Value)
                            .AddWithValue("@mrd_no", txtMRDNo.Text)
                            .AddWithValue("@patient_name", txtPatientName.Text)
                            .AddWithValue("@order_no", txtOrderNo.Text)
                            .AddWithValue("@re_dsph", txtRE_DSPH.Text)
                            .AddWithValue("@re_dcyl", txtRE_DCYL.Text)
                            .AddWithValue("@re_axis", txtRE_AXIS.Text)
                            .AddWithValue("@le_dsph", txtLE_DSPH.Text)
                            .AddWithValue("@le_dcyl", txtLE_DCYL.Text)
                            .AddWithValue("@le_axis", txtLE_AXIS.Text)
                            .AddWithValue("@re_add", txtRE_Add.Text)
                            .AddWithValue("@le_add", txtLE_Add.Text)
                            .AddWithValue("@re_pd", txtRE_PD.Text)
                            .AddWithValue("@le_pd", txtLE_PD.Text)
                            .AddWithValue("@optical_person", txtOpticalPerson.Text)
                            .AddWithValue("@tpd", txtNPD.Text)
                            .AddWithValue("@lens_type", txtLensType.Text)
                            .AddWithValue("@frame_type", txtFrameType.Text)
                            .AddWithValue("@lab", txtLAB.Text)
                            ' txtRecordID holds a padded number such as 007, which Val reads as 7
                            ' and CInt turns into the integer key. Val stops at the first
                            ' non-digit, so 12a reads as 12.
                            .AddWithValue("@id", CInt(Val(txtRecordID.Text)))
                        End With
                        If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                        .ExecuteNonQuery()
                        Connnayan_hospital.Close()
                    End With
                    MsgBox("Record updated successfully.")
                    ' Clearing and then refreshing returns the form to Add mode with a fresh
                    ' record ID.
                    MCP.ClearAll(Me)
                    Refresh_LV()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & ex.ToString)
        End Try
    End Sub

    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        ' Deleting needs the same mode as editing and must also pass Validate_Entry, so MRD No and
        ' Order No must be non-empty even though only txtRecordID picks the row.
        If lbl_Mode.Text = "Edit / Delete" Then
            If Validate_Entry() Then
                ' The id is joined into the SQL as the integer CInt(Val(...)) gives, so the text
                ' 007 becomes 7 in the statement.
                MCP_CE.ExcuteQuery("delete from t_optical where id = " & CInt(Val(txtRecordID.Text)), Connnayan_hospital)
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Called on load and after every save, edit, delete, clear and cancel, so this is where the
    ''' mode label returns to Add.
    ''' </summary>
    Sub Refresh_LV()
        lbl_Mode.Text = "Add"
        ' Format with 000 pads to at least three digits: 7 shows as 007 and 1234 stays 1234. Val
        ' strips the padding again when the ID is used as a key.
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_optical", Connnayan_hospital, Nothing), "000")

        ' The filter compares opt_date as style 106 text with dtpDate's day, so every row of that
        ' day matches whatever its time of day.
        Call MCP_CE.Fill_ListView(STRSQL.t_optical(" where CONVERT(nvarchar(15), a.opt_date, 106) = '" & dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) & "'"), "Record ID", Me.lvOptical, Connnayan_hospital)
        With lvOptical
            ' Widths are set for columns 0 through 20, so the query must return at least 21
            ' columns or the indexing throws. The same positions are read back when a row is
            ' picked.
            .Columns(0).Width = 60
            .Columns(1).Width = 100
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
            .Columns(7).Width = 100
            .Columns(8).Width = 100
            .Columns(9).Width = 100
            .Columns(10).Width = 100
            .Columns(11).Width = 100
            .Columns(12).Width = 100
            .Columns(13).Width = 100
            .Columns(14).Width = 100
            .Columns(15).Width = 100
            .Columns(16).Width = 100
            .Columns(17).Width = 100
            .Columns(18).Width = 100
            .Columns(19).Width = 100
            .Columns(20).Width = 100
            ' Lists dtpDate's patients whose status is still one of the four earlier steps. Once a
            ' save sets Step V - Optical, the patient is gone from this list at the next refresh.
            Call clsLV.Patient_Records(dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), " and current_status IN  ('Step I - Reception','Step II - Optometrist','Step III - Doctor','Step IV - OT Counselling')", Me.lvPatientList, Connnayan_hospital)
        End With
    End Sub

    Private Sub lvOptical_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvOptical.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared, leaving no selected item;
        ' the count check skips that case.
        If lvOptical.SelectedItems.Count <> 0 Then
            With lvOptical.SelectedItems(0)
                lbl_Mode.Text = "Edit / Delete"
                ' SubItems follow the query's column order, not the form's. 2 is the optical
                ' person, 4 the order number, 5 and 6 MRD No and name, and 7 to 16 the eye values.
                ' 17 goes into txtNPD, and 18 to 20 are lens, frame and lab. Columns 1 and 3 are
                ' not loaded, and dtpDate is left as it is.
                txtRecordID.Text = .SubItems(0).Text
                txtMRDNo.Text = .SubItems(5).Text
                txtPatientName.Text = .SubItems(6).Text
                txtOrderNo.Text = .SubItems(4).Text
                txtRE_DSPH.Text = .SubItems(7).Text
                txtRE_DCYL.Text = .SubItems(8).Text
                txtRE_AXIS.Text = .SubItems(9).Text
                txtLE_DSPH.Text = .SubItems(10).Text
                txtLE_DCYL.Text = .SubItems(11).Text
                txtLE_AXIS.Text = .SubItems(12).Text
                txtRE_Add.Text = .SubItems(13).Text
                txtLE_Add.Text = .SubItems(14).Text
                txtRE_PD.Text = .SubItems(15).Text
                txtLE_PD.Text = .SubItems(16).Text
                txtOpticalPerson.Text = .SubItems(2).Text
                txtNPD.Text = .SubItems(17).Text
                txtLensType.Text = .SubItems(18).Text
                txtFrameType.Text = .SubItems(19).Text
                txtLAB.Text = .SubItems(20).Text
            End With
        End If
    End Sub

    Private Sub btn_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Refresh.Click
        ' Refresh and Cancel do the same thing: clear the boxes and reload in Add mode.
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

    Private Sub txtOrderNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOrderNo.KeyPress
        ' Enter moves focus through the entry order: order number, the three right-eye values, the
        ' three left-eye values, then the adds, PDs, optical person, NPD, lens type, frame type
        ' and lab. The key press is not marked handled.
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRE_DSPH.Focus()
        End If
    End Sub

    Private Sub txtRE_DSPH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRE_DSPH.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRE_DCYL.Focus()
        End If
    End Sub

    Private Sub txtRE_DCYL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRE_DCYL.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRE_AXIS.Focus()
        End If
    End Sub

    Private Sub txtRE_AXIS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRE_AXIS.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtLE_DSPH.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Right eye comes first, so the left-eye chain starts only after the right axis.
    ''' </summary>
    Private Sub txtLE_DSPH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLE_DSPH.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtLE_DCYL.Focus()
        End If
    End Sub

    Private Sub txtLE_DCYL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLE_DCYL.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtLE_AXIS.Focus()
        End If
    End Sub

    Private Sub txtLE_AXIS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLE_AXIS.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRE_Add.Focus()
        End If
    End Sub

    Private Sub txtRE_Add_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRE_Add.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtLE_Add.Focus()
        End If
    End Sub

    Private Sub txtLE_Add_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLE_Add.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtRE_PD.Focus()
        End If
    End Sub

    Private Sub txtRE_PD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRE_PD.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtLE_PD.Focus()
        End If
    End Sub

    Private Sub txtLE_PD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLE_PD.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtOpticalPerson.Focus()
        End If
    End Sub

    Private Sub txtOpticalPerson_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOpticalPerson.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtNPD.Focus()
        End If
    End Sub

    Private Sub txtNPD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNPD.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtLensType.Focus()
        End If
    End Sub

    Private Sub txtLensType_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLensType.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtFrameType.Focus()
        End If
    End Sub

    Private Sub txtFrameType_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFrameType.KeyPress
        ' The chain ends at txtLAB, which has no Enter handler in this form.
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtLAB.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Any non-empty text, even a single space, counts as filled. A filled box also clears an
    ''' earlier error mark set on it through err1.
    ''' </summary>
    Function Check_txtMRDNo() As Boolean
        Dim d As Integer = txtMRDNo.Text.Length
        If d > 0 Then
            err1.SetError(Me.txtMRDNo, String.Empty)
            Return True
        Else
            err1.SetError(Me.txtMRDNo, "This field is required.")
            Return False
        End If
    End Function

    Function Check_txtOrderNo() As Boolean
        Dim d As Integer = txtOrderNo.Text.Length
        If d > 0 Then
            err1.SetError(Me.txtOrderNo, String.Empty)
            Return True
        Else
            err1.SetError(Me.txtOrderNo, "This field is required.")
            Return False
        End If
    End Function

    ''' <summary>
    ''' The eye values are optional, since both branches return True. A filled box clears any mark
    ''' on it; an empty one keeps whatever mark it had.
    ''' </summary>
    Function Check_txtRE_DSPH() As Boolean
        Dim d As Integer = txtRE_DSPH.Text.Length
        If d > 0 Then
            err1.SetError(Me.txtRE_DSPH, String.Empty)
            Return True
        Else
            Return True
        End If
    End Function

    Function Check_txtRE_DCYL() As Boolean
        Dim d As Integer = txtRE_DCYL.Text.Length
        If d > 0 Then
            err1.SetError(Me.txtRE_DCYL, String.Empty)
            Return True
        Else
            Return True
        End If
    End Function

    Function Check_txtRE_AXIS() As Boolean
        Dim d As Integer = txtRE_AXIS.Text.Length
        If d > 0 Then
            err1.SetError(Me.txtRE_AXIS, String.Empty)
            Return True
        Else
            Return True
        End If
    End Function

    Function Check_txtLE_DSPH() As Boolean
        Dim d As Integer = txtLE_DSPH.Text.Length
        If d > 0 Then
            err1.SetError(Me.txtLE_DSPH, String.Empty)
            Return True
        Else
            Return True
        End If
    End Function

    Function Check_txtLE_DCYL() As Boolean
        Dim d As Integer = txtLE_DCYL.Text.Length
        If d > 0 Then
            err1.SetError(Me.txtLE_DCYL, String.Empty)
            Return True
        Else
            Return True
        End If
    End Function

    Function Check_txtLE_AXIS() As Boolean
        Dim d As Integer = txtLE_AXIS.Text.Length
        If d > 0 Then
            err1.SetError(Me.txtLE_AXIS, String.Empty)
            Return True
        Else
            Return True
        End If
    End Function

    Function Validate_Entry() As Boolean
        ' AndAlso stops at the first False. When MRD No is empty, the order number check never
        ' runs, so its error mark is not updated until MRD No is filled.
        If Check_txtMRDNo() = True AndAlso Check_txtOrderNo() = True AndAlso Check_txtRE_DSPH() = True AndAlso Check_txtRE_DCYL() = True AndAlso Check_txtRE_AXIS() = True AndAlso Check_txtLE_DSPH() = True AndAlso Check_txtLE_DCYL() = True AndAlso Check_txtLE_AXIS() = True Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' The form is cleared before the chosen patient's MRD No and name are copied in. txtRecordID
    ''' is filled again after the clear. The row is taken first: clearing a search box refills the
    ''' list.
    ''' </summary>
    Private Sub lvPatientList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvPatientList.SelectedIndexChanged
        If lvPatientList.SelectedItems.Count <> 0 Then
            Dim lvItem As ListViewItem = lvPatientList.SelectedItems(0)
            Call MCP.ClearAll(Me)

            With lvItem
                ' Subitem 6 is MRD No, 7 the name and 4 the enquiry date. Both the day's patient
                ' list and the search results must share this column order.
                txtMRDNo.Text = .SubItems(6).Text
                txtPatientName.Text = .SubItems(7).Text
                Patient_Enquiry_Date = .SubItems(4).Text
                ' The details call gets dtpDate's day, not the enquiry date just read, together
                ' with the MRD number, and fills ListView1.
                clsLV.Show_Patient_Details(dtpDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), .SubItems(6).Text, Me.ListView1, Connnayan_hospital)
            End With
            txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_optical", Connnayan_hospital, Nothing), "000")
        End If
    End Sub

    Private Sub txtSearchMRD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchMRD.TextChanged
        ' Runs on every keystroke and matches mrd_no exactly, so rows appear only once the whole
        ' number is typed. Single quotes are doubled so a typed quote stays inside the SQL
        ' literal. The search ignores dtpDate and the status filter, and its results replace the
        ' day's list until the next refresh.
        MCP_CE.Fill_ListView(STRSQL.t_patient(" where a.mrd_no = '" & Replace(txtSearchMRD.Text, "'", "''") & "'"), "Record ID", Me.lvPatientList, Connnayan_hospital)
    End Sub

    Private Sub txtSearchMobile_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchMobile.TextChanged
        ' Same exact-match search, on contact_no, with quotes doubled the same way and the same
        ' replacement of the day's list.
        MCP_CE.Fill_ListView(STRSQL.t_patient(" where a.contact_no = '" & Replace(txtSearchMobile.Text, "'", "''") & "'"), "Record ID", Me.lvPatientList, Connnayan_hospital)
    End Sub

End Class
