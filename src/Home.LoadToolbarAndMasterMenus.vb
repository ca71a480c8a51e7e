' Sets up the main MDI window when it loads, then opens each clinical module or master-data screen
' as a child of this window from the toolbar and menus. On load it names the window and status bar
' from PC.Hospital_Name. It hides one menu item unless PC_Ref_No matches a fixed value. It also
' compares the running version with the app_version value from dt_update() to decide whether to
' show the update screen. Every click handler does the same two steps on a form's default
' instance: it sets this form as the MdiParent, then calls Show.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Management

Partial Public Class Home
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The menu visibility and the update prompt are settled here, once, when the form loads.
    ''' </summary>
    Private Sub Home_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The window title and the start of the status bar text both come from PC.Hospital_Name,
        ' so they always match.
        Me.Text = PC.Hospital_Name
        Me.BackgroundImage = My.Resources.eye_bg

        ' The status text joins the hospital name, the assembly's ProductVersion and a fixed
        ' credit line, spaced apart with literal blanks.
        ToolStripStatusLabel1.Text = PC.Hospital_Name & "        App Version : " & Application.ProductVersion & "   " & "Developed by : Bluefield Softworks ( 12 Example Road, Springfield )"

        ' GetTableIDToolStripMenuItem stays visible only when PC_Ref_No equals this exact literal.
        ' An empty or different value hides it.
        If PC_Ref_No <> "BFEBFBFF00020652" Then
            GetTableIDToolStripMenuItem.Visible = False
        End If

        ' Checking the row count first keeps Rows(0) below from failing on an empty result. With
        ' no rows, no update prompt appears.
        If dt_update().Rows.Count > 0 Then
            If "V" & Application.ProductVersion <> dt_update().Rows(0)("app_version") Then
                frmUpdateCheck.MdiParent = Me
                frmUpdateCheck.Show()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Setting MdiParent before Show opens the screen inside this window instead of as a separate
    ''' top-level window. Later clicks reuse the same default instance, and VB recreates that
    ''' instance only after it has been closed.
    ''' </summary>
    Private Sub DBUtilityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DBUtilityToolStripMenuItem.Click
        frmDBUtility.MdiParent = Me
        frmDBUtility.Show()
    End Sub

    ''' <summary>
    ''' This opens the same default frmPatientEntry instance as PatientEntryToolStripMenuItem, so
    ''' both entry points lead to one shared window.
    ''' </summary>
    Private Sub reception_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reception.Click
        frmPatientEntry.MdiParent = Me
        frmPatientEntry.Show()
    End Sub

    Private Sub optometrist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optometrist.Click
        frmOptomiest_03.MdiParent = Me
        frmOptomiest_03.Show()

    End Sub

    Private Sub doctor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles doctor.Click
        frmDoctorOT_01.MdiParent = Me
        frmDoctorOT_01.Show()
    End Sub

    Private Sub otcounselling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles otcounselling.Click
        frmOTConsulling_01.MdiParent = Me
        frmOTConsulling_01.Show()
    End Sub

    Private Sub optical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optical.Click
        frmOptical_01.MdiParent = Me
        frmOptical_01.Show()
    End Sub

    ''' <summary>
    ''' The billing button opens frmSale, so sales screen changes affect this toolbar entry.
    ''' </summary>
    Private Sub billing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles billing.Click
        frmSale.MdiParent = Me
        frmSale.Show()

    End Sub

    Private Sub AreaLocalityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreaLocalityToolStripMenuItem.Click
        AreaLocality.MdiParent = Me
        AreaLocality.Show()
    End Sub

    Private Sub PatientTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientTypeToolStripMenuItem.Click
        frmPatientType.MdiParent = Me
        frmPatientType.Show()
    End Sub

    Private Sub ServiceListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServiceListToolStripMenuItem.Click
        frmServices.MdiParent = Me
        frmServices.Show()
    End Sub

    Private Sub PlanOfSurgeryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlanOfSurgeryToolStripMenuItem.Click
        frmPackageList.MdiParent = Me
        frmPackageList.Show()
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem2 keeps its designer-generated name, but it opens frmMedicineUnit.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        frmMedicineUnit.MdiParent = Me
        frmMedicineUnit.Show()
    End Sub

    Private Sub OTStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OTStatusToolStripMenuItem.Click
        frmOTStatus.MdiParent = Me
        frmOTStatus.Show()
    End Sub

    Private Sub PaymentModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentModeToolStripMenuItem.Click
        frmPaymentMode.MdiParent = Me
        frmPaymentMode.Show()
    End Sub

    Private Sub SurgicalProcedureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SurgicalProcedureToolStripMenuItem.Click
        frmSurgicalProcedure.MdiParent = Me
        frmSurgicalProcedure.Show()
    End Sub

    Private Sub AdviceListsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdviceListsToolStripMenuItem.Click
        frmAdviceLists.MdiParent = Me
        frmAdviceLists.Show()
    End Sub

    Private Sub AddEmailListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEmailListToolStripMenuItem.Click
        frmEmailList.MdiParent = Me
        frmEmailList.Show()
    End Sub

    Private Sub EmployeeAttendanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeeAttendanceToolStripMenuItem.Click
        frmEmployeeAttendence.MdiParent = Me
        frmEmployeeAttendence.Show()
    End Sub

    ''' <summary>
    ''' This duplicates the reception toolbar button. Any change to how patient entry opens must be
    ''' made in both handlers.
    ''' </summary>
    Private Sub PatientEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientEntryToolStripMenuItem.Click
        frmPatientEntry.MdiParent = Me
        frmPatientEntry.Show()
    End Sub

    Private Sub PatientFollowupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientFollowupToolStripMenuItem.Click
        frmPatientFollowup.MdiParent = Me
        frmPatientFollowup.Show()
    End Sub

    Private Sub DailyTimesheetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DailyTimesheetToolStripMenuItem.Click
        frmTimeSheet.MdiParent = Me
        frmTimeSheet.Show()
    End Sub

    Private Sub RoleManagmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RoleManagmentToolStripMenuItem.Click
        frmUserRole.MdiParent = Me
        frmUserRole.Show()
    End Sub

    ''' <summary>
    ''' This reuses the existing frmAddUser default instance, so a second click does not create a
    ''' second copy.
    ''' </summary>
    Private Sub UserManagmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserManagmentToolStripMenuItem.Click
        frmAddUser.MdiParent = Me
        frmAddUser.Show()
    End Sub

    Private Sub ToDoListAssignATaskToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToDoListAssignATaskToolStripMenuItem.Click
        frmtodolist.MdiParent = Me
        frmtodolist.Show()
    End Sub

    ''' <summary>
    ''' This follows the same MdiParent-then-Show pattern as every handler above.
    ''' </summary>
    Private Sub MeetingDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MeetingDetailsToolStripMenuItem.Click
        frmMeetingDetails.MdiParent = Me
        frmMeetingDetails.Show()
    End Sub

End Class
