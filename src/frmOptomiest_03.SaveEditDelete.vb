' Saves, edits and deletes optometrist examination records in t_optom_1 and refreshes the day's
' list, using SQL Server Compact commands on the shared Connnayan_hospital connection. Save_Data
' and btn_Edit_Click read the same set of form controls into named parameters. Save_Data inserts a
' new row and also moves the patient's status in t_patient, while the edit rewrites an existing
' row by id. Each path checks Validate_Entry first. It then either hands the record to Fill_Param
' for printing, or resets the form and calls Refresh_LV to go back to Add mode. Edit and Delete
' act only while lbl_Mode reads "Edit / Delete", and Refresh_LV sets that label back to "Add".
Imports System.Data.SqlServerCe

Partial Public Class frmOptomiest_03
    Inherits System.Windows.Forms.Form

#Region "Save"
    ''' <summary>
    ''' Inserts the form as a new t_optom_1 row, then updates the patient's status. Nothing is
    ''' written when Validate_Entry returns False. Any exception is shown by the Catch and leaves
    ''' the form as it is, including one raised by the status update after the insert has already
    ''' run.
    ''' </summary>
    Sub Save_Data()
        Try
            If Validate_Entry() = True Then
                ' The command starts with no connection and gets Connnayan_hospital below. The
                ' same variable is later replaced by the status-update command, so this insert
                ' must execute before that reassignment.
                Dim Cmd_SqlCe As New SqlCeCommand
                ' The column list and the Values list must keep the same order and length. Each
                ' @name is bound to the parameter of the same name added in the With block, so a
                ' column added here also needs its own AddWithValue call.
                Cmd_SqlCe.CommandText = "Insert into t_optom_1(optom_date, optomiest_id, optomiest_name, serial, mrd_no, patient_name, in_time, type_of_complain, past_history, c_sys_med, c_oph_med, allergy, external_exm, pf_od, pf_os, ocular_muscle, distant_direct_oph_od, distant_direct_oph_os, abnormal_head_posture, nct_od, nct_os, at_od, at_os, duct_od, duct_os, reguration_r, reguration_l, field_testing_od, field_testing_os, re_unaided, le_unaided, re_glass, le_glass, re_pinhole, le_pinhole, co, examination, ant_segment, eom, coverage, re_nct, le_nct, re_at, le_at, re_st, le_st, re_dsph, le_dsph, re_dcyl, le_dcyl, re_axis, le_axis, re_vn, le_vn, re_prism, le_prism, re_add, le_add, re_nv, le_nv, re_pd, le_pd, p_re_dsph, p_le_dsph, p_re_dcyl, p_le_dcyl, p_re_axis, p_le_axis, p_re_vn, p_le_vn, p_re_prism, p_le_prism, p_re_add, p_le_add, p_re_nv, p_le_nv, p_re_pd, p_le_pd, tn_r, tn_l, syr_r, syr_l, us, dilate_r, dilate_l, npd, bp, remarks) " & _
                                             "Values (@optom_date, @optomiest_id, @optomiest_name, @serial, @mrd_no, @patient_name, @in_time, @type_of_complain, @past_history, @c_sys_med, @c_oph_med, @allergy, @external_exm, @pf_od, @pf_os, @ocular_muscle, @distant_direct_oph_od, @distant_direct_oph_os, @abnormal_head_posture, @nct_od, @nct_os, @at_od, @at_os, @duct_od, @duct_os, @reguration_r, @reguration_l, @field_testing_od, @field_testing_os, @re_unaided, @le_unaided, @re_glass, @le_glass, @re_pinhole, @le_pinhole, @co, @examination, @ant_segment, @eom, @coverage, @re_nct, @le_nct, @re_at, @le_at, @re_st, @le_st, @re_dsph, @le_dsph, @re_dcyl, @le_dcyl, @re_axis, @le_axis, @re_vn, @le_vn, @re_prism, @le_prism, @re_add, @le_add, @re_nv, @le_nv, @re_pd, @le_pd, @p_re_dsph, @p_le_dsph, @p_re_dcyl, @p_le_dcyl, @p_re_axis, @p_le_axis, @p_re_vn, @p_le_vn, @p_re_prism, @p_le_prism, @p_re_add, @p_le_add, @p_re_nv, @p_le_nv, @p_re_pd, @p_le_pd, @tn_r, @tn_l, @syr_r, @syr_l, @us, @dilate_r, @dilate_l, @npd, @bp, @remarks)"
                ' Setting the connection does not open it; the state check further down opens it
                ' just before the first execute.
                Cmd_SqlCe.Connection = Connnayan_hospital

                With Cmd_SqlCe.Parameters
                    ' AddWithValue takes each parameter's type from the .NET value. The picker's
                    ' date goes as a DateTime, and every text box goes as a string, so measurement
                    ' fields are sent exactly as typed.
                    .AddWithValue("@optom_date", dtpOptomDate.Value)
                    ' SelectedItem must hold a KeyValuePair(Of String, String). Its Key is stored
                    ' as the id, while the combo's visible Text is stored separately in
                    ' optomiest_name.
                    .AddWithValue("@optomiest_id", DirectCast(cmbOptomiestName.SelectedItem, KeyValuePair(Of String, String)).Key)
                    .AddWithValue("@optomiest_name", cmbOptomiestName.Text)
                    .AddWithValue("@serial", txtSerial.Text)
                    .AddWithValue("@mrd_no", txtMrdNo.Text)
                    .AddWithValue("@patient_name", txtPatientName.Text)
                    .AddWithValue("@in_time", txtInTime.Text)
                    ' The complaint column takes the string returned by str_types_of_complain, not
                    ' the text of a single control.
                    .AddWithValue("@type_of_complain", str_types_of_complain())
                    .AddWithValue("@past_history", txtPastHistory.Text)
                    .AddWithValue("@c_sys_med", txtCSysMed.Text)
                    .AddWithValue("@c_oph_med", txtCOphMed.Text)
                    .AddWithValue("@allergy", txtAllergy.Text)
                    .AddWithValue("@external_exm", txtExternalExm.Text)
                    .AddWithValue("@pf_od", txtPfOd.Text)
                    .AddWithValue("@pf_os", txtPfOs.Text)
                    .AddWithValue("@ocular_muscle", txtOcularMuscle.Text)
                    .AddWithValue("@distant_direct_oph_od", txtDistantDirectOphOd.Text)
                    .AddWithValue("@distant_direct_oph_os", txtDistantDirectOphOs.Text)
                    .AddWithValue("@abnormal_head_posture", txtAbnormalHeadPosture.Text)
                    ' These four columns, like co through coverage below, are always written as
                    ' NULL. The form's values for these readings go instead into re_nct, le_nct,
                    ' re_at and le_at.
                    .AddWithValue("@nct_od", DBNull.Value)
                    .AddWithValue("@nct_os", DBNull.Value)
                    .AddWithValue("@at_od", DBNull.Value)
                    .AddWithValue("@at_os", DBNull.Value)
                    .AddWithValue("@duct_od", txtDuctOd.Text)
                    .AddWithValue("@duct_os", txtDuctOs.Text)
                    .AddWithValue("@reguration_r", txtRegurationR.Text)
                    .AddWithValue("@reguration_l", txtRegurationL.Text)
                    .AddWithValue("@field_testing_od", txtFieldTestingOd.Text)
                    .AddWithValue("@field_testing_os", txtFieldTestingOs.Text)
                    .AddWithValue("@re_unaided", txtReUnaided.Text)
                    .AddWithValue("@le_unaided", txtLeUnaided.Text)
                    .AddWithValue("@re_glass", txtReGlass.Text)
                    .AddWithValue("@le_glass", txtLeGlass.Text)
                    .AddWithValue("@re_pinhole", txtRePinhole.Text)
                    .AddWithValue("@le_pinhole", txtLePinhole.Text)
                    ' Five more columns fixed at NULL on every insert. btn_Edit_Click does the
                    ' same, so editing never fills them either.
                    .AddWithValue("@co", DBNull.Value)
                    .AddWithValue("@examination", DBNull.Value)
                    .AddWithValue("@ant_segment", DBNull.Value)
                    .AddWithValue("@eom", DBNull.Value)
                    .AddWithValue("@coverage", DBNull.Value)
                    ' From here on, fields come in re_/le_ pairs, each fed from the matching
                    ' txtRe/txtLe box.
                    .AddWithValue("@re_nct", txtReNct.Text)
                    .AddWithValue("@le_nct", txtLeNct.Text)
                    .AddWithValue("@re_at", txtReAt.Text)
                    .AddWithValue("@le_at", txtLeAt.Text)
                    .AddWithValue("@re_st", txtReSt.Text)
                    .AddWithValue("@le_st", txtLeSt.Text)
                    .AddWithValue("@re_dsph", txtReDsph.Text)
                    .AddWithValue("@le_dsph", txtLeDsph.Text)
                    .AddWithValue("@re_dcyl", txtReDcyl.Text)
                    .AddWithValue("@le_dcyl", txtLeDcyl.Text)
                    .AddWithValue("@re_axis", txtReAxis.Text)
                    .AddWithValue("@le_axis", txtLeAxis.Text)
                    .AddWithValue("@re_vn", txtReVn.Text)
                    .AddWithValue("@le_vn", txtLeVn.Text)
                    .AddWithValue("@re_prism", txtRePrism.Text)
                    .AddWithValue("@le_prism", txtLePrism.Text)
                    .AddWithValue("@re_add", txtReAdd.Text)
                    .AddWithValue("@le_add", txtLeAdd.Text)
                    .AddWithValue("@re_nv", txtReNv.Text)
                    .AddWithValue("@le_nv", txtLeNv.Text)
                    .AddWithValue("@re_pd", txtRePd.Text)
                    .AddWithValue("@le_pd", txtLePd.Text)

                    ' The p_ block mirrors the dsph-through-pd block above it field for field,
                    ' read from the txtP boxes. A field added to one block must also be added to
                    ' the other, and to both SQL statements.
                    .AddWithValue("@p_re_dsph", txtPReDsph.Text)
                    .AddWithValue("@p_le_dsph", txtPLeDsph.Text)
                    .AddWithValue("@p_re_dcyl", txtPReDcyl.Text)
                    .AddWithValue("@p_le_dcyl", txtPLeDcyl.Text)
                    .AddWithValue("@p_re_axis", txtPReAxis.Text)
                    .AddWithValue("@p_le_axis", txtPLeAxis.Text)
                    .AddWithValue("@p_re_vn", txtPReVn.Text)
                    .AddWithValue("@p_le_vn", txtPLeVn.Text)
                    .AddWithValue("@p_re_prism", txtPRePrism.Text)
                    .AddWithValue("@p_le_prism", txtPLePrism.Text)
                    .AddWithValue("@p_re_add", txtPReAdd.Text)
                    .AddWithValue("@p_le_add", txtPLeAdd.Text)
                    .AddWithValue("@p_re_nv", txtPReNv.Text)
                    .AddWithValue("@p_le_nv", txtPLeNv.Text)
                    .AddWithValue("@p_re_pd", txtPRePd.Text)
                    .AddWithValue("@p_le_pd", txtPLePd.Text)

                    ' The last ten values are single text boxes. remarks is the final parameter
                    ' and matches the last column in the list.
                    .AddWithValue("@tn_r", txtTnR.Text)
                    .AddWithValue("@tn_l", txtTnL.Text)
                    .AddWithValue("@syr_r", txtSyrR.Text)
                    .AddWithValue("@syr_l", txtSyrL.Text)
                    .AddWithValue("@us", txtUs.Text)
                    .AddWithValue("@dilate_r", txtDilateR.Text)
                    .AddWithValue("@dilate_l", txtDilateL.Text)
                    .AddWithValue("@npd", txtNpd.Text)
                    .AddWithValue("@bp", txtBp.Text)
                    .AddWithValue("@remarks", txtRemarks.Text)
                End With

                ' The connection is opened only when it is closed, so one left open elsewhere is
                ' reused. It stays open for both commands and is closed after the second one.
                If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                ' The insert runs first. If it throws, the status update below never runs and the
                ' Catch reports the error.
                Cmd_SqlCe.ExecuteNonQuery()

                ' The match compares text, not dates. enquiry_date is converted with SQL style 106
                ' (two-digit day, month abbreviation, four-digit year), and the parameter is built
                ' with "dd MMM yyyy" in the invariant culture to give the same text. If nothing
                ' matches, zero rows change, no error is raised, and the exam row inserted above
                ' stays.
                Cmd_SqlCe = New SqlCeCommand("Update t_patient SET  current_status = 'Step II - Optometrist' where mrd_no = @mrd_no and CONVERT(nvarchar(15), enquiry_date, 106) = @enquiry_date", Connnayan_hospital)
                ' The MRD number is matched against the text box value as typed, so the status
                ' changes only for the patient row carrying that same number.
                Cmd_SqlCe.Parameters.AddWithValue("@mrd_no", txtMrdNo.Text)
                ' This uses the exam date from the picker, not the current date, so saving an exam
                ' for an earlier day targets that day's enquiry row.
                Cmd_SqlCe.Parameters.AddWithValue("@enquiry_date", dtpOptomDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture))
                ' Runs on the connection that is still open from the insert.
                Cmd_SqlCe.ExecuteNonQuery()


                ' Reached only when both commands succeeded. The next Save or Edit reopens the
                ' connection through its state check.
                Connnayan_hospital.Close()

                ' With vbYesNo, MsgBox returns vbYes or vbNo. Yes sends the record to the preview
                ' and closes this form; No resets the form for the next entry.
                Dim result = MsgBox("Record Saved. Do you want to print it ?", vbYesNo, "")
                Select Case result
                    Case vbYes
                        Fill_Param()
                    Case vbNo
                        ' Refresh_LV runs after ClearAll, so the record ID and serial it writes
                        ' are the values that stay on screen.
                        MCP.ClearAll(Me)
                        Refresh_LV()

                End Select


            End If
        Catch ex As Exception
            ' Shows the short message followed by the full exception text, which repeats the
            ' message and adds the stack trace. No retry follows, so any row written before the
            ' failure stays in the table.
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
#End Region

#Region "FILL_PARAM"
    ''' <summary>
    ''' Fills report parameter slots 0 to 3 through clsCRPT.Fill_Param, after emptying frmPreview's
    ''' lvParm. It then shows the preview and closes this form. The MRD number and date it passes
    ''' identify the record just saved or edited.
    ''' </summary>
    Sub Fill_Param()
        frmPreview.lvParm.Items.Clear()
        clsCRPT.Fill_Param(0, "Report Name", "Optomiest Report")
        clsCRPT.Fill_Param(1, "MRD No", txtMrdNo.Text)
        ' Uses the same invariant-culture "dd MMM yyyy" text as the database filters in this file,
        ' so the month name does not follow the user's regional settings.
        clsCRPT.Fill_Param(2, "Date", dtpOptomDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture))
        clsCRPT.Fill_Param(3, "Patient Name", txtPatientName.Text)
        frmPreview.Show()
        ' Show returns at once, so the preview is already open when this form closes. Both callers
        ' do nothing further after calling Fill_Param.
        Me.Close()
    End Sub
#End Region

#Region "EDIT"
    ''' <summary>
    ''' Rewrites every column of the row whose id is in txtRecordID. The click does nothing unless
    ''' the mode label reads "Edit / Delete" and Validate_Entry passes. Unlike Save_Data, it never
    ''' touches t_patient, so editing does not change the patient's status.
    ''' </summary>
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Try
            If lbl_Mode.Text = "Edit / Delete" Then
                If Validate_Entry() = True Then
                    Dim Cmd_SqlCe As New SqlCeCommand
                    ' The SET list must name the same columns as the INSERT in Save_Data. A column
                    ' added there but not here keeps its first saved value whenever the record is
                    ' edited.
                    Cmd_SqlCe.CommandText = "UPDATE t_optom_1  SET  optom_date= @optom_date, optomiest_id= @optomiest_id, optomiest_name= @optomiest_name, " &
                                            "serial= @serial, mrd_no= @mrd_no, patient_name= @patient_name, in_time= @in_time, type_of_complain= @type_of_complain, past_history= @past_history, " &
                                            "c_sys_med= @c_sys_med, c_oph_med= @c_oph_med, allergy= @allergy, external_exm= @external_exm, pf_od= @pf_od, " &
                                            "pf_os= @pf_os, ocular_muscle= @ocular_muscle, distant_direct_oph_od= @distant_direct_oph_od, distant_direct_oph_os= @distant_direct_oph_os, " &
                                            "abnormal_head_posture= @abnormal_head_posture, nct_od= @nct_od, nct_os= @nct_os, at_od= @at_od, at_os= @at_os, duct_od= @duct_od, " &
                                            "duct_os= @duct_os, reguration_r= @reguration_r, reguration_l= @reguration_l, field_testing_od= @field_testing_od, field_testing_os= @field_testing_os, " &
                                            "re_unaided= @re_unaided, le_unaided= @le_unaided, re_glass= @re_glass, le_glass= @le_glass, re_pinhole= @re_pinhole, " &
                                            "le_pinhole= @le_pinhole, co= @co, examination= @examination, ant_segment= @ant_segment, eom= @eom, coverage= @coverage, " &
                                            "re_nct= @re_nct, le_nct= @le_nct, re_at= @re_at, le_at= @le_at, re_st= @re_st, le_st= @le_st, re_dsph= @re_dsph, " &
                                            "le_dsph= @le_dsph, re_dcyl= @re_dcyl, le_dcyl= @le_dcyl, re_axis= @re_axis, le_axis= @le_axis, re_vn= @re_vn, le_vn= @le_vn, " &
                                            "re_prism= @re_prism, le_prism= @le_prism, re_add= @re_add, le_add= @le_add, re_nv= @re_nv, le_nv= @le_nv, re_pd= @re_pd, le_pd= @le_pd, " &
                                            "p_re_dsph= @p_re_dsph, p_le_dsph= @p_le_dsph, p_re_dcyl= @p_re_dcyl, p_le_dcyl= @p_le_dcyl, p_re_axis= @p_re_axis, p_le_axis= @p_le_axis, " &
                                            "p_re_vn= @p_re_vn, p_le_vn= @p_le_vn, p_re_prism= @p_re_prism, p_le_prism= @p_le_prism, p_re_add= @p_re_add, p_le_add= @p_le_add, " &
                                            "p_re_nv= @p_re_nv, p_le_nv= @p_le_nv, p_re_pd= @p_re_pd, p_le_pd= @p_le_pd, tn_r= @tn_r, tn_l= @tn_l, syr_r= @syr_r, syr_l= @syr_l, " &
                                            "us= @us, dilate_r= @dilate_r, dilate_l= @dilate_l, npd= @npd, bp= @bp, remarks= @remarks where  id = @id"
                    Cmd_SqlCe.Connection = Connnayan_hospital

                    With Cmd_SqlCe.Parameters
                        ' This parameter block repeats Save_Data's one for one, including the
                        ' fixed NULL columns, so any change to the form's fields has to be made in
                        ' both places.
                        .AddWithValue("@optom_date", dtpOptomDate.Value)
                        .AddWithValue("@optomiest_id", DirectCast(cmbOptomiestName.SelectedItem, KeyValuePair(Of String, String)).Key)
                        .AddWithValue("@optomiest_name", cmbOptomiestName.Text)
                        .AddWithValue("@serial", txtSerial.Text)
                        .AddWithValue("@mrd_no", txtMrdNo.Text)
                        .AddWithValue("@patient_name", txtPatientName.Text)
                        .AddWithValue("@in_time", txtInTime.Text)
                        .AddWithValue("@type_of_complain", str_types_of_complain())
                        .AddWithValue("@past_history", txtPastHistory.Text)
                        .AddWithValue("@c_sys_med", txtCSysMed.Text)
                        .AddWithValue("@c_oph_med", txtCOphMed.Text)
                        .AddWithValue("@allergy", txtAllergy.Text)
                        .AddWithValue("@external_exm", txtExternalExm.Text)
                        .AddWithValue("@pf_od", txtPfOd.Text)
                        .AddWithValue("@pf_os", txtPfOs.Text)
                        .AddWithValue("@ocular_muscle", txtOcularMuscle.Text)
                        .AddWithValue("@distant_direct_oph_od", txtDistantDirectOphOd.Text)
                        .AddWithValue("@distant_direct_oph_os", txtDistantDirectOphOs.Text)
                        .AddWithValue("@abnormal_head_posture", txtAbnormalHeadPosture.Text)
                        ' Editing writes NULL into these columns again, just as the insert does.
                        .AddWithValue("@nct_od", DBNull.Value)
                        .AddWithValue("@nct_os", DBNull.Value)
                        .AddWithValue("@at_od", DBNull.Value)
                        .AddWithValue("@at_os", DBNull.Value)
                        .AddWithValue("@duct_od", txtDuctOd.Text)
                        .AddWithValue("@duct_os", txtDuctOs.Text)
                        .AddWithValue("@reguration_r", txtRegurationR.Text)
                        .AddWithValue("@reguration_l", txtRegurationL.Text)
                        .AddWithValue("@field_testing_od", txtFieldTestingOd.Text)
                        .AddWithValue("@field_testing_os", txtFieldTestingOs.Text)
                        .AddWithValue("@re_unaided", txtReUnaided.Text)
                        .AddWithValue("@le_unaided", txtLeUnaided.Text)
                        .AddWithValue("@re_glass", txtReGlass.Text)
                        .AddWithValue("@le_glass", txtLeGlass.Text)
                        .AddWithValue("@re_pinhole", txtRePinhole.Text)
                        .AddWithValue("@le_pinhole", txtLePinhole.Text)
                        ' The same five always-NULL columns as in the insert.
                        .AddWithValue("@co", DBNull.Value)
                        .AddWithValue("@examination", DBNull.Value)
                        .AddWithValue("@ant_segment", DBNull.Value)
                        .AddWithValue("@eom", DBNull.Value)
                        .AddWithValue("@coverage", DBNull.Value)
                        .AddWithValue("@re_nct", txtReNct.Text)
                        .AddWithValue("@le_nct", txtLeNct.Text)
                        .AddWithValue("@re_at", txtReAt.Text)
                        .AddWithValue("@le_at", txtLeAt.Text)
                        .AddWithValue("@re_st", txtReSt.Text)
                        .AddWithValue("@le_st", txtLeSt.Text)
                        .AddWithValue("@re_dsph", txtReDsph.Text)
                        .AddWithValue("@le_dsph", txtLeDsph.Text)
                        .AddWithValue("@re_dcyl", txtReDcyl.Text)
                        .AddWithValue("@le_dcyl", txtLeDcyl.Text)
                        .AddWithValue("@re_axis", txtReAxis.Text)
                        .AddWithValue("@le_axis", txtLeAxis.Text)
                        .AddWithValue("@re_vn", txtReVn.Text)
                        .AddWithValue("@le_vn", txtLeVn.Text)
                        .AddWithValue("@re_prism", txtRePrism.Text)
                        .AddWithValue("@le_prism", txtLePrism.Text)
                        .AddWithValue("@re_add", txtReAdd.Text)
                        .AddWithValue("@le_add", txtLeAdd.Text)
                        .AddWithValue("@re_nv", txtReNv.Text)
                        .AddWithValue("@le_nv", txtLeNv.Text)
                        .AddWithValue("@re_pd", txtRePd.Text)
                        .AddWithValue("@le_pd", txtLePd.Text)

                        .AddWithValue("@p_re_dsph", txtPReDsph.Text)
                        .AddWithValue("@p_le_dsph", txtPLeDsph.Text)
                        .AddWithValue("@p_re_dcyl", txtPReDcyl.Text)
                        .AddWithValue("@p_le_dcyl", txtPLeDcyl.Text)
                        .AddWithValue("@p_re_axis", txtPReAxis.Text)
                        .AddWithValue("@p_le_axis", txtPLeAxis.Text)
                        .AddWithValue("@p_re_vn", txtPReVn.Text)
                        .AddWithValue("@p_le_vn", txtPLeVn.Text)
                        .AddWithValue("@p_re_prism", txtPRePrism.Text)
                        .AddWithValue("@p_le_prism", txtPLePrism.Text)
                        .AddWithValue("@p_re_add", txtPReAdd.Text)
                        .AddWithValue("@p_le_add", txtPLeAdd.Text)
                        .AddWithValue("@p_re_nv", txtPReNv.Text)
                        .AddWithValue("@p_le_nv", txtPLeNv.Text)
                        .AddWithValue("@p_re_pd", txtPRePd.Text)
                        .AddWithValue("@p_le_pd", txtPLePd.Text)

                        .AddWithValue("@tn_r", txtTnR.Text)
                        .AddWithValue("@tn_l", txtTnL.Text)
                        .AddWithValue("@syr_r", txtSyrR.Text)
                        .AddWithValue("@syr_l", txtSyrL.Text)
                        .AddWithValue("@us", txtUs.Text)
                        .AddWithValue("@dilate_r", txtDilateR.Text)
                        .AddWithValue("@dilate_l", txtDilateL.Text)
                        .AddWithValue("@npd", txtNpd.Text)
                        .AddWithValue("@bp", txtBp.Text)
                        .AddWithValue("@remarks", txtRemarks.Text)
                        ' CInt throws on an empty or non-numeric record ID, and the Catch then
                        ' reports it before anything executes. For "007", CInt gives 7 and the
                        ' WHERE matches id 7. A number with no matching row updates nothing, and
                        ' the success message still appears.
                        .AddWithValue("@id", CInt(txtRecordID.Text))
                    End With

                    ' The connection opens only if it is closed. Here a single command runs before
                    ' it is closed again.
                    If Connnayan_hospital.State = ConnectionState.Closed Then Connnayan_hospital.Open()
                    Cmd_SqlCe.ExecuteNonQuery()
                    Connnayan_hospital.Close()

                    ' Same Yes/No choice as after a save. Yes goes to the preview, and No clears
                    ' the form and returns to Add mode.
                    Dim result = MsgBox("Record updated successfully. Do you want to print it ?", vbYesNo, "")
                    Select Case result
                        Case vbYes
                            Fill_Param()
                        Case vbNo
                            ' ClearAll runs before Refresh_LV, so the proposed ID and serial are
                            ' what remain on screen.
                            MCP.ClearAll(Me)
                            Refresh_LV()
                    End Select

                End If
            End If
        Catch ex As Exception
            ' Reports any failure from the cast, the ID conversion or the update. No row is
            ' changed unless ExecuteNonQuery itself completed.
            MsgBox(ex.Message + ex.ToString)
        End Try
    End Sub
#End Region

#Region "DELETE"
    ''' <summary>
    ''' Deletes the row whose id is shown and then returns to Add mode, with no confirmation prompt.
    ''' It has no Try block of its own, and it runs only in Edit / Delete mode.
    ''' </summary>
    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        If lbl_Mode.Text = "Edit / Delete" Then
            ' Deletion still requires Validate_Entry to pass, so a form that fails validation
            ' blocks deleting the displayed record.
            If Validate_Entry() = True Then
                ' Val reads the leading numeric part of the text, and CLng makes it a whole
                ' number. So "012" becomes 12, and an empty box becomes 0. The number is joined
                ' straight into the statement text.
                MCP_CE.ExcuteQuery("delete from t_optom_1 where id = " & CLng(Val(txtRecordID.Text)) & "", Connnayan_hospital)
                MCP.ClearAll(Me)
                Refresh_LV()
            End If
        End If
    End Sub
#End Region

#Region "REFRESH LVW"
    ''' <summary>
    ''' Puts the form back into Add mode, with Save and Add usable again. It proposes the next record
    ''' ID and the next serial for the chosen day, then reloads the list with that day's records
    ''' only.
    ''' </summary>
    Sub Refresh_LV()
        ' Setting "Add" turns off the Edit and Delete handlers, because they compare against the
        ' exact text "Edit / Delete".
        lbl_Mode.Text = "Add"
        btnSave.Enabled = True
        btn_Add.Enabled = True
        ' The value returned by GetMaxIDPlus1 is padded to at least three digits: 42 shows as
        ' "042", while 1000 stays "1000". The INSERT in Save_Data has no id column, so the stored
        ' id is not taken from this box.
        txtRecordID.Text = Format(MCP_CE.GetMaxIDPlus1("id", "t_optom_1", Connnayan_hospital, Nothing), "000")
        ' The serial counts only the rows whose optom_date, converted to style-106 text, equals
        ' the picker's day. Changing the date therefore restarts the numbering from that day's own
        ' count.
        txtSerial.Text = CStr(MCP_CE.GetCountPlus1("t_optom_1", " where  CONVERT(nvarchar(15), optom_date, 106) = '" + dtpOptomDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "'", Connnayan_hospital))
        ' The list uses the same day filter, written against the alias a used in the query that
        ' STRSQL.t_optom_1 builds. The "Record ID" text is passed to Fill_ListView along with that
        ' query.
        MCP_CE.Fill_ListView(STRSQL.t_optom_1(" where  CONVERT(nvarchar(15), a.optom_date, 106)  = '" + dtpOptomDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture) + "'"), "Record ID", lv_t_optom_1, Connnayan_hospital)
        ' Sets fixed widths for indexes 0 to 88, which is 89 columns in all: the first is 60
        ' pixels and the rest are 100. The indexer throws ArgumentOutOfRangeException if the
        ' loaded list has fewer than 89 columns, so the list query must return at least that many.
        With lv_t_optom_1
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
            .Columns(21).Width = 100
            .Columns(22).Width = 100
            .Columns(23).Width = 100
            .Columns(24).Width = 100
            .Columns(25).Width = 100
            .Columns(26).Width = 100
            .Columns(27).Width = 100
            .Columns(28).Width = 100
            .Columns(29).Width = 100
            .Columns(30).Width = 100
            ' Every column from index 1 onward gets the same 100-pixel width; only index 0 is
            ' narrower.
            .Columns(31).Width = 100
            .Columns(32).Width = 100
            .Columns(33).Width = 100
            .Columns(34).Width = 100
            .Columns(35).Width = 100
            .Columns(36).Width = 100
            .Columns(37).Width = 100
            .Columns(38).Width = 100
            .Columns(39).Width = 100
            .Columns(40).Width = 100
            .Columns(41).Width = 100
            .Columns(42).Width = 100
            .Columns(43).Width = 100
            .Columns(44).Width = 100
            .Columns(45).Width = 100
            .Columns(46).Width = 100
            .Columns(47).Width = 100
            .Columns(48).Width = 100
            .Columns(49).Width = 100
            .Columns(50).Width = 100
            .Columns(51).Width = 100
            .Columns(52).Width = 100
            .Columns(53).Width = 100
            .Columns(54).Width = 100
            .Columns(55).Width = 100
            .Columns(56).Width = 100
            .Columns(57).Width = 100
            .Columns(58).Width = 100
            .Columns(59).Width = 100
            .Columns(60).Width = 100
            .Columns(61).Width = 100
            .Columns(62).Width = 100
            .Columns(63).Width = 100
            .Columns(64).Width = 100
            .Columns(65).Width = 100
            .Columns(66).Width = 100
            .Columns(67).Width = 100
            .Columns(68).Width = 100
            .Columns(69).Width = 100
            .Columns(70).Width = 100
            .Columns(71).Width = 100
            .Columns(72).Width = 100
            .Columns(73).Width = 100
            .Columns(74).Width = 100
            .Columns(75).Width = 100
            .Columns(76).Width = 100
            .Columns(77).Width = 100
            .Columns(78).Width = 100
            .Columns(79).Width = 100
            .Columns(80).Width = 100
            .Columns(81).Width = 100
            .Columns(82).Width = 100
            .Columns(83).Width = 100
            .Columns(84).Width = 100
            .Columns(85).Width = 100
            .Columns(86).Width = 100
            .Columns(87).Width = 100
            ' 88 is the last index set here. A column added to the list query needs its own line
            ' here, otherwise its width is left as it was when the list was loaded.
            .Columns(88).Width = 100
        End With
    End Sub
#End Region


End Class
