' Loads the patient list and optometrist choices when the form opens, and joins the checked
' complaint boxes into one text value.
Imports System.Text

Partial Public Class frmOptomiest_03
    Inherits System.Windows.Forms.Form

    Private Sub frmOptomiest_03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call Refresh_LV()

        ' The date is sent in invariant culture as day, abbreviated month name and four-digit
        ' year, and the extra filter lists only patients still at the reception step.
        clsLV.Patient_Records(dtpOptomDate.Value.ToString("dd MMM yyyy", System.Globalization.CultureInfo.InvariantCulture), " and current_status = 'Step I - Reception'", lvPatientList, Connnayan_hospital)

        ' Lists only employees in the Optometrist group, keyed by emp_id and showing emp_name.
        MCP_CE.Fill_Combo(cmbOptomiestName, "emp_id", "emp_name", "t_employee_list", " where emp_group = 'Optometrist'", Connnayan_hospital)

    End Sub
    Private Function str_types_of_complain()
        Dim stbType As New StringBuilder
        ' A ListBox that is never shown holds the checked texts in check order.
        Dim lstStr As New ListBox
        If chk_Pain.Checked = True Then
            lstStr.Items.Add(chk_Pain.Text)
        End If
        If chk_Rednesss.Checked = True Then
            lstStr.Items.Add(chk_Rednesss.Text)
        End If
        If chk_Discharge.Checked = True Then
            lstStr.Items.Add(chk_Discharge.Text)
        End If
        If chk_Headache.Checked = True Then
            lstStr.Items.Add(chk_Headache.Text)
        End If
        If chk_Watering.Checked = True Then
            lstStr.Items.Add(chk_Watering.Text)
        End If
        If chk_Photophobia.Checked = True Then
            lstStr.Items.Add(chk_Photophobia.Text)
        End If
        If chk_irritation.Checked = True Then
            lstStr.Items.Add(chk_irritation.Text)
        End If
        If chk_itching.Checked = True Then
            lstStr.Items.Add(chk_itching.Text)
        End If
        ' For the other box, the typed text is used instead of the box caption.
        If chk_other.Checked = True Then
            lstStr.Items.Add(txtOther_Complain.Text)
        End If
        ' The last item gets no trailing separator, so two checked items give "A, B" and none
        ' gives an empty string.
        For i As Integer = 0 To lstStr.Items.Count - 1
            If i = lstStr.Items.Count - 1 Then
                stbType.Append(lstStr.Items(i))
            Else
                stbType.Append(lstStr.Items(i) & ", ")
            End If
        Next
        Return stbType.ToString
    End Function

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Call Save_Data()
    End Sub
End Class
