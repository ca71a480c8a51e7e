' Drives data entry on a patient-findings form. Picking a row in lv_t_optom_1 copies one saved
' record back into the form's controls. Picking a row in lvPatientList starts a new entry for that
' patient, and the Enter key walks focus from field to field in fixed chains. Validate_Entry
' guards the move to TabPage2 by checking four required fields in turn, each check flagging its
' control through err1 and a message box. The controls themselves are the shared state: the list
' handlers write them, the checks read them, and refresh or cancel reset them through MCP.ClearAll
' and Refresh_LV.
Partial Public Class frmOptomiest_03
    Inherits System.Windows.Forms.Form

    Private Sub lv_t_optom_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lv_t_optom_1.SelectedIndexChanged
        ' SelectedIndexChanged is raised both when a row is picked and when the selection is
        ' cleared; this exit covers the clear and leaves the fields and buttons as they were.
        If lv_t_optom_1.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        ' Save and add are switched off while a saved exam is shown. Refresh_LV switches them
        ' back on.
        btnSave.Enabled = False
        btn_Add.Enabled = False

        ' Only the first selected row is read. Every index below is a fixed column position, so a
        ' row needs at least 89 subitems (0 to 88) or SubItems throws ArgumentOutOfRangeException,
        ' and the list's column order must stay in step with these indexes.
        Dim item = lv_t_optom_1.SelectedItems(0)


        ' The label tells the user the fields now hold an existing record rather than a new entry.
        lbl_Mode.Text = "Edit / Delete"
        ' Column 0 is copied into txtRecordID, the one place on the form that keeps the selected
        ' row's first column.
        txtRecordID.Text = item.SubItems(0).Text
        ' Convert.ToDateTime parses with the current culture, so the column text must be in a form
        ' that culture reads; otherwise a FormatException stops the load here, with only
        ' txtRecordID and the label already changed.
        dtpOptomDate.Value = Convert.ToDateTime(item.SubItems(1).Text)
        cmbOptomiestName.Text = item.SubItems(3).Text
        txtSerial.Text = item.SubItems(4).Text
        txtMrdNo.Text = item.SubItems(5).Text
        txtPatientName.Text = item.SubItems(6).Text
        txtInTime.Text = item.SubItems(7).Text

        ' Column 8 holds the complaints as str_types_of_complain joins them: each box is ticked
        ' when its text is listed, and what no box names is the "Other" text.
        Dim complains As New List(Of String)(item.SubItems(8).Text.Split(New String() {", "}, StringSplitOptions.RemoveEmptyEntries))
        ' For example, if column 8 reads "A, B, dry eyes" and A and B are the texts of two of
        ' these boxes, those two are ticked, the other six are cleared, and "dry eyes" stays in
        ' the list.
        For Each chk As CheckBox In New CheckBox() {chk_Pain, chk_Rednesss, chk_Discharge, chk_Headache, chk_Watering, chk_Photophobia, chk_irritation, chk_itching}
            ' List.Remove returns True only when it found and removed a match, so one call both
            ' decides the tick and takes that text out of the list. Matching is exact and
            ' case-sensitive, and if a box's text appears twice, the second copy stays and ends up
            ' in the Other text.
            chk.Checked = complains.Remove(chk.Text)
        Next
        ' Setting this text raises txtOther_Complain_TextChanged, which ticks chk_other when the
        ' text is non-empty but never clears it.
        txtOther_Complain.Text = String.Join(", ", complains)
        ' Set after the text so the loaded state wins either way: ticked when leftovers exist, and
        ' cleared when none do, even if the previous record had left it ticked.
        chk_other.Checked = complains.Count > 0
        ' From here on each column is copied as plain text with no parsing, so any stored value,
        ' including an empty one, loads without error.
        txtPastHistory.Text = item.SubItems(9).Text
        txtCSysMed.Text = item.SubItems(10).Text
        txtCOphMed.Text = item.SubItems(11).Text
        txtAllergy.Text = item.SubItems(12).Text

        txtExternalExm.Text = item.SubItems(13).Text
        txtPfOd.Text = item.SubItems(14).Text
        txtPfOs.Text = item.SubItems(15).Text
        txtOcularMuscle.Text = item.SubItems(16).Text
        txtDistantDirectOphOd.Text = item.SubItems(17).Text
        txtDistantDirectOphOs.Text = item.SubItems(18).Text
        txtAbnormalHeadPosture.Text = item.SubItems(19).Text

        ' Reading jumps from column 19 to 24; columns 20 to 23 are not copied into any control by
        ' this handler.
        txtDuctOd.Text = item.SubItems(24).Text
        txtDuctOs.Text = item.SubItems(25).Text

        txtRegurationR.Text = item.SubItems(26).Text
        txtRegurationL.Text = item.SubItems(27).Text
        txtFieldTestingOd.Text = item.SubItems(28).Text
        txtFieldTestingOs.Text = item.SubItems(29).Text

        txtReUnaided.Text = item.SubItems(30).Text
        txtLeUnaided.Text = item.SubItems(31).Text
        txtReGlass.Text = item.SubItems(32).Text
        txtLeGlass.Text = item.SubItems(33).Text
        txtRePinhole.Text = item.SubItems(34).Text
        txtLePinhole.Text = item.SubItems(35).Text

        ' Columns 36 to 40 are likewise not read; copying resumes at 41 with right/left pairs,
        ' each Re column directly followed by its Le partner.
        txtReNct.Text = item.SubItems(41).Text
        txtLeNct.Text = item.SubItems(42).Text
        txtReAt.Text = item.SubItems(43).Text
        txtLeAt.Text = item.SubItems(44).Text
        txtReSt.Text = item.SubItems(45).Text
        txtLeSt.Text = item.SubItems(46).Text
        txtReDsph.Text = item.SubItems(47).Text
        txtLeDsph.Text = item.SubItems(48).Text
        txtReDcyl.Text = item.SubItems(49).Text
        txtLeDcyl.Text = item.SubItems(50).Text
        txtReAxis.Text = item.SubItems(51).Text
        txtLeAxis.Text = item.SubItems(52).Text
        txtReVn.Text = item.SubItems(53).Text
        txtLeVn.Text = item.SubItems(54).Text
        txtRePrism.Text = item.SubItems(55).Text
        txtLePrism.Text = item.SubItems(56).Text
        txtReAdd.Text = item.SubItems(57).Text
        txtLeAdd.Text = item.SubItems(58).Text
        txtReNv.Text = item.SubItems(59).Text
        txtLeNv.Text = item.SubItems(60).Text
        txtRePd.Text = item.SubItems(61).Text
        txtLePd.Text = item.SubItems(62).Text


        ' Columns 63 to 78 mirror the 47 to 62 block field for field, feeding the controls whose
        ' names add a P after "txt".
        txtPReDsph.Text = item.SubItems(63).Text
        txtPLeDsph.Text = item.SubItems(64).Text
        txtPReDcyl.Text = item.SubItems(65).Text
        txtPLeDcyl.Text = item.SubItems(66).Text
        txtPReAxis.Text = item.SubItems(67).Text
        txtPLeAxis.Text = item.SubItems(68).Text
        txtPReVn.Text = item.SubItems(69).Text
        txtPLeVn.Text = item.SubItems(70).Text
        txtPRePrism.Text = item.SubItems(71).Text
        txtPLePrism.Text = item.SubItems(72).Text
        txtPReAdd.Text = item.SubItems(73).Text
        txtPLeAdd.Text = item.SubItems(74).Text
        txtPReNv.Text = item.SubItems(75).Text
        txtPLeNv.Text = item.SubItems(76).Text
        txtPRePd.Text = item.SubItems(77).Text
        txtPLePd.Text = item.SubItems(78).Text

        ' Columns 79 to 87 feed the remaining single and R/L fields, each R column directly
        ' followed by its L partner.
        txtTnR.Text = item.SubItems(79).Text
        txtTnL.Text = item.SubItems(80).Text
        txtSyrR.Text = item.SubItems(81).Text
        txtSyrL.Text = item.SubItems(82).Text
        txtUs.Text = item.SubItems(83).Text
        txtDilateR.Text = item.SubItems(84).Text
        txtDilateL.Text = item.SubItems(85).Text
        txtNpd.Text = item.SubItems(86).Text
        txtBp.Text = item.SubItems(87).Text
        ' Column 88 is the highest index read, which sets the minimum number of subitems every
        ' lv_t_optom_1 row must carry.
        txtRemarks.Text = item.SubItems(88).Text
    End Sub

    Private Sub btn_Refresh_Click(sender As Object, e As EventArgs) Handles btn_Refresh.Click
        ' Refresh and cancel run the same two calls, MCP.ClearAll on the form and then Refresh_LV,
        ' so a change to one handler should be made to the other as well.
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click
        MCP.ClearAll(Me)
        Refresh_LV()
    End Sub

    Private Sub btn_close_Click(sender As Object, e As EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Private Sub dtpOptomDate_KeyPress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub cmbOptomiestName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbOptomiestName.KeyPress
        ' Enter moves focus to the next field in the chain; e.Handled is left unset, so the key is
        ' not suppressed here.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtSerial.Focus()
        End If
    End Sub

    Private Sub txtSerial_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSerial.KeyPress
        ' Enter is tested before the digit filter; the return character counts as a control
        ' character, so it passes the filter too and still moves focus.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtMrdNo.Focus()
        End If
        ' Only digits and control keys such as Backspace reach the box. KeyPress is not raised for
        ' pasted text, so a paste can still put non-digits in txtSerial.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtMrdNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMrdNo.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPatientName.Focus()
        End If
    End Sub

    Private Sub txtPatientName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPatientName.KeyPress
        ' Enter from the patient name moves to txtInTime, whose own KeyPress handler does nothing,
        ' so the first chain stops there.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtInTime.Focus()
        End If
    End Sub

    Private Sub txtInTime_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtInTime.KeyPress

    End Sub



    Private Sub txtPastHistory_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPastHistory.KeyPress
        ' A second chain starts at txtPastHistory and runs field by field to
        ' txtAbnormalHeadPosture, where Enter stops moving focus because that handler is empty.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtCSysMed.Focus()
        End If
    End Sub

    Private Sub txtCSysMed_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCSysMed.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtCOphMed.Focus()
        End If
    End Sub

    Private Sub txtCOphMed_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCOphMed.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtAllergy.Focus()
        End If
    End Sub

    Private Sub txtAllergy_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAllergy.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtExternalExm.Focus()
        End If
    End Sub

    Private Sub txtExternalExm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtExternalExm.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPfOd.Focus()
        End If
    End Sub

    Private Sub txtPfOd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPfOd.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPfOs.Focus()
        End If
    End Sub

    Private Sub txtPfOs_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPfOs.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtOcularMuscle.Focus()
        End If
    End Sub

    Private Sub txtOcularMuscle_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtOcularMuscle.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtDistantDirectOphOd.Focus()
        End If
    End Sub

    Private Sub txtDistantDirectOphOd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDistantDirectOphOd.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtDistantDirectOphOs.Focus()
        End If
    End Sub

    Private Sub txtDistantDirectOphOs_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDistantDirectOphOs.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtAbnormalHeadPosture.Focus()
        End If
    End Sub

    Private Sub txtAbnormalHeadPosture_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAbnormalHeadPosture.KeyPress

    End Sub

    Private Sub txtNctOd_KeyPress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub txtNctOs_KeyPress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub txtAtOd_KeyPress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub txtAtOs_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtDuctOd.Focus()
        End If
    End Sub

    Private Sub txtDuctOd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDuctOd.KeyPress
        ' A third chain starts at txtDuctOd; each pair goes from its R, Re or Od box to the L, Le
        ' or Os partner before moving to the next pair.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtDuctOs.Focus()
        End If
    End Sub

    Private Sub txtDuctOs_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDuctOs.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtRegurationR.Focus()
        End If
    End Sub

    Private Sub txtRegurationR_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRegurationR.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtRegurationL.Focus()
        End If
    End Sub

    Private Sub txtRegurationL_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRegurationL.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtFieldTestingOd.Focus()
        End If
    End Sub

    Private Sub txtFieldTestingOd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFieldTestingOd.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtFieldTestingOs.Focus()
        End If
    End Sub
    Private Sub txtFieldTestingOs_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFieldTestingOs.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' From field testing Enter continues into the six acuity boxes, again right box then
            ' left.
            txtReUnaided.Focus()
        End If
    End Sub
    Private Sub txtReUnaided_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtReUnaided.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtLeUnaided.Focus()
        End If
    End Sub

    Private Sub txtLeUnaided_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLeUnaided.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtReGlass.Focus()
        End If
    End Sub

    Private Sub txtReGlass_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtReGlass.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtLeGlass.Focus()
        End If
    End Sub

    Private Sub txtLeGlass_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLeGlass.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtRePinhole.Focus()
        End If
    End Sub

    Private Sub txtRePinhole_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRePinhole.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtLePinhole.Focus()
        End If
    End Sub

    Private Sub txtLePinhole_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLePinhole.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' The last acuity box hands over to txtReNct, so the acuity and pressure fields form
            ' one continuous chain.
            txtReNct.Focus()
        End If
    End Sub

    Private Sub txtCo_KeyPress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub txtExamination_KeyPress(sender As Object, e As KeyPressEventArgs)

    End Sub


    Private Sub txtAntSegment_KeyPress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub txtEom_KeyPress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub txtCoverage_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtReNct.Focus()
        End If
    End Sub

    Private Sub txtReNct_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtReNct.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtLeNct.Focus()
        End If
    End Sub

    Private Sub txtLeNct_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLeNct.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtReAt.Focus()
        End If
    End Sub

    Private Sub txtReAt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtReAt.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtLeAt.Focus()
        End If
    End Sub

    Private Sub txtLeAt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLeAt.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtReSt.Focus()
        End If
    End Sub

    Private Sub txtReSt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtReSt.KeyPress
        ' The chain continues through the pressure pairs and ends at txtLeSt, whose handler does
        ' not pass focus on.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtLeSt.Focus()
        End If
    End Sub

    Private Sub txtLeSt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLeSt.KeyPress

    End Sub

    Private Sub txtReDsph_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtReDsph.KeyPress
        ' The last chain starts fresh at txtReDsph and runs through the first refraction block,
        ' the P-prefixed block, the remaining pairs and on to txtRemarks.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtLeDsph.Focus()
        End If
    End Sub

    Private Sub txtLeDsph_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLeDsph.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtReDcyl.Focus()
        End If
    End Sub

    Private Sub txtReDcyl_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtReDcyl.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtLeDcyl.Focus()
        End If
    End Sub

    Private Sub txtLeDcyl_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLeDcyl.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtReAxis.Focus()
        End If
    End Sub

    Private Sub txtReAxis_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtReAxis.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtLeAxis.Focus()
        End If
    End Sub

    Private Sub txtLeAxis_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLeAxis.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtReVn.Focus()
        End If
    End Sub

    Private Sub txtReVn_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtReVn.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtLeVn.Focus()
        End If
    End Sub

    Private Sub txtLeVn_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLeVn.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtRePrism.Focus()
        End If
    End Sub

    Private Sub txtRePrism_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRePrism.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtLePrism.Focus()
        End If
    End Sub

    Private Sub txtLePrism_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLePrism.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtReAdd.Focus()
        End If
    End Sub

    Private Sub txtReAdd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtReAdd.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtLeAdd.Focus()
        End If
    End Sub

    Private Sub txtLeAdd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLeAdd.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtReNv.Focus()
        End If
    End Sub

    Private Sub txtReNv_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtReNv.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtLeNv.Focus()
        End If
    End Sub

    Private Sub txtLeNv_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLeNv.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtRePd.Focus()
        End If
    End Sub

    Private Sub txtRePd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRePd.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtLePd.Focus()
        End If
    End Sub

    Private Sub txtLePd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLePd.KeyPress
        ' The last box of the first refraction block leads to the first of the P-prefixed block,
        ' the same order as columns 62 and 63 in the row load.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPReDsph.Focus()
        End If
    End Sub

    Private Sub txtPReDsph_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPReDsph.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPLeDsph.Focus()
        End If
    End Sub

    Private Sub txtPLeDsph_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPLeDsph.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPReDcyl.Focus()
        End If
    End Sub

    Private Sub txtPReDcyl_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPReDcyl.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPLeDcyl.Focus()
        End If
    End Sub

    Private Sub txtPLeDcyl_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPLeDcyl.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPReAxis.Focus()
        End If
    End Sub

    Private Sub txtPReAxis_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPReAxis.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPLeAxis.Focus()
        End If
    End Sub

    Private Sub txtPLeAxis_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPLeAxis.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPReVn.Focus()
        End If
    End Sub

    Private Sub txtPReVn_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPReVn.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPLeVn.Focus()
        End If
    End Sub

    Private Sub txtPLeVn_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPLeVn.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPRePrism.Focus()
        End If
    End Sub

    Private Sub txtPRePrism_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPRePrism.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPLePrism.Focus()
        End If
    End Sub

    Private Sub txtPLePrism_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPLePrism.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPReAdd.Focus()
        End If
    End Sub

    Private Sub txtPReAdd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPReAdd.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPLeAdd.Focus()
        End If
    End Sub

    Private Sub txtPLeAdd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPLeAdd.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPReNv.Focus()
        End If
    End Sub

    Private Sub txtPReNv_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPReNv.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPLeNv.Focus()
        End If
    End Sub

    Private Sub txtPLeNv_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPLeNv.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPRePd.Focus()
        End If
    End Sub

    Private Sub txtPRePd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPRePd.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtPLePd.Focus()
        End If
    End Sub

    Private Sub txtPLePd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPLePd.KeyPress
        ' From the end of the P-prefixed block Enter continues into the remaining single and
        ' paired fields.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtTnR.Focus()
        End If
    End Sub

    Private Sub txtTnR_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTnR.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtTnL.Focus()
        End If
    End Sub

    Private Sub txtTnL_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTnL.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtSyrR.Focus()
        End If
    End Sub

    Private Sub txtSyrR_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSyrR.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtSyrL.Focus()
        End If
    End Sub

    Private Sub txtSyrL_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSyrL.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtUs.Focus()
        End If
    End Sub

    Private Sub txtUs_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtUs.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtDilateR.Focus()
        End If
    End Sub

    Private Sub txtDilateR_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDilateR.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtDilateL.Focus()
        End If
    End Sub

    Private Sub txtDilateL_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDilateL.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtNpd.Focus()
        End If
    End Sub

    Private Sub txtNpd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNpd.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtBp.Focus()
        End If
    End Sub

    Private Sub txtBp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBp.KeyPress
        ' Enter from txtBp lands on txtRemarks, the end of this chain.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            txtRemarks.Focus()
        End If
    End Sub

    Private Sub txtRemarks_KeyPress(sender As Object, e As KeyPressEventArgs)

    End Sub
    ''' <summary>
    ''' Each Check_ function passes when its control's text has at least one character, so a single
    ''' space passes. On failure it shows a message box and sets an err1 message on the control; on
    ''' success it sets that message to an empty string, clearing any earlier mark.
    ''' </summary>
    Public Function Check_cmbOptomiestName() As Boolean
        Dim intCnt As Integer = 0
        intCnt = cmbOptomiestName.Text.Length
        If intCnt > 0 Then
            err1.SetError(cmbOptomiestName, String.Empty)
            Return True
        Else
            MsgBox("Plz. Select Optometrist Name", MsgBoxStyle.Information)
            err1.SetError(cmbOptomiestName, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Shares its message with Check_txtPatientName because lvPatientList_SelectedIndexChanged
    ''' fills both fields from one selection.
    ''' </summary>
    Public Function Check_txtMrdNo() As Boolean
        Dim intCnt As Integer = 0
        intCnt = txtMrdNo.Text.Length
        If intCnt > 0 Then
            err1.SetError(txtMrdNo, String.Empty)
            Return True
        Else
            MsgBox("Plz. Select Patient from the list below", MsgBoxStyle.Information)
            err1.SetError(txtMrdNo, "This field is required.")
            Return False
        End If
    End Function
    Public Function Check_txtPatientName() As Boolean
        Dim intCnt As Integer = 0
        intCnt = txtPatientName.Text.Length
        If intCnt > 0 Then
            err1.SetError(txtPatientName, String.Empty)
            Return True
        Else
            MsgBox("Plz. Select Patient from the list below", MsgBoxStyle.Information)
            err1.SetError(txtPatientName, "This field is required.")
            Return False
        End If
    End Function
    ''' <summary>
    ''' txtInTime is filled both by picking a patient and by loading a saved row, so this check
    ''' fails only when neither has happened since the last clear or the text was erased.
    ''' </summary>
    Public Function Check_txtInTime() As Boolean
        Dim intCnt As Integer = 0
        intCnt = txtInTime.Text.Length
        If intCnt > 0 Then
            err1.SetError(txtInTime, String.Empty)
            Return True
        Else
            MsgBox("Plz. Enter Patient In Time", MsgBoxStyle.Information)
            err1.SetError(txtInTime, "This field is required.")
            Return False
        End If
    End Function

    ''' <summary>
    ''' Runs the four checks in a fixed order and stops at the first failure, so the user sees one
    ''' message per call and err1 marks only that field; fields after it keep whatever mark they
    ''' had. It returns True only when all four pass.
    ''' </summary>
    Public Function Validate_Entry() As Boolean
        'Validate Entry before go to next Tab page in frmOptomist_03
        If Check_cmbOptomiestName() = True Then
            If Check_txtMrdNo() = True Then
                If Check_txtPatientName() = True Then
                    If Check_txtInTime() = True Then
                        Return True
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If

            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
    Private Sub txtLePinhole_TextChanged(sender As Object, e As EventArgs) Handles txtLePinhole.TextChanged

    End Sub

    Private Sub txtLeSt_TextChanged(sender As Object, e As EventArgs) Handles txtLeSt.TextChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The tab change waits for Validate_Entry, which keeps the user on the current page until
        ' the four required fields hold text.
        If Validate_Entry() = True Then
            ' The tab is selected before Focus is called; Focus does not move focus to a control
            ' that isn't visible, so the order lets txtRegurationR take focus once its page is
            ' shown.
            TabControl1.SelectedTab = TabPage2
            txtRegurationR.Focus()
        End If
    End Sub

    Private Sub lvPatientList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPatientList.SelectedIndexChanged
        ' The same zero-count exit as in the saved-record list, for when the selection is cleared.
        If lvPatientList.SelectedItems.Count = 0 Then
            Exit Sub
        End If
        Dim item = lvPatientList.SelectedItems(0)
        ' In lvPatientList the MRD number and name sit in columns 6 and 7, unlike lv_t_optom_1,
        ' where they are columns 5 and 6.
        txtMrdNo.Text = item.SubItems(6).Text
        txtPatientName.Text = item.SubItems(7).Text
        ' The in-time is the clock at the moment of picking, not a stored value; for example, 2:05
        ' in the afternoon gives "2:05 PM", with the AM/PM marker taken from the current culture.
        ' Each new pick overwrites it.
        txtInTime.Text = Now.ToString("h:mm tt")
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Saving is left entirely to Save_Data; this handler runs no checks of its own.
        Save_Data()
    End Sub

    Private Sub txtOther_Complain_TextChanged(sender As Object, e As EventArgs) Handles txtOther_Complain.TextChanged
        ' This handler only ever ticks chk_other; clearing the text leaves the box as it was. The
        ' row load sets chk_other right after filling this box, so the loaded state does not
        ' depend on this handler.
        If txtOther_Complain.Text.Length > 0 Then
            chk_other.Checked = True
        End If
    End Sub


    Private Sub txtSerial_TextChanged(sender As Object, e As EventArgs) Handles txtSerial.TextChanged

    End Sub

End Class
