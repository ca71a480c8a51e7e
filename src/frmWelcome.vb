Imports System.ComponentModel
''' <summary>
''' Shows a licence splash screen that checks the stored licence once the form is displayed, then
''' either moves on to Home or stops. Shown first requires an internet connection, else the
''' application exits. With a licence row it runs Check_Validity, and with none it opens trial
''' registration. Check_Validity fills the labels and, for a positive day count, starts Timer1,
''' whose ticks advance the progress bar through field i until Home is shown.
''' </summary>
Public Class frmWelcome
    Dim i As Integer = 0
    Private Sub frmWelcome_Activated(sender As Object, e As EventArgs) Handles Me.Activated


    End Sub

    Private Sub frmWelcome_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Labels are blanked so nothing shows until Check_Validity fills them.
        lblActivation_Date.Text = ""
        lblExpiryDate.Text = ""
        lblLicenseKey.Text = ""
        lblKeyValidity.Text = ""
        lblRemainingDays.Text = ""
        lblLicensedTo.Text = ""
        lblLicenseStatus.Text = ""
        ' Under Mono the picture box, docked later, covers the two buttons unless they are raised.
        Button1.BringToFront()
        btnClose.BringToFront()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The bar is set only for values 2 to 100; the 51st tick reaches 102 and hands over to
        ' Home instead, about 2.5 seconds at a 50 ms interval.
        i = i + 2
        If i > 100 Then
            Me.Timer1.Enabled = False
            Me.Hide()
            Home.Show()
        Else
            ProgressBar1.Value = i
        End If
    End Sub

    Private Sub frmWelcome_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If CheckForInternetConnection() Then
            If dt_licence.Rows.Count > 0 Then
                Check_Validity()
            Else
                Me.Hide()
                frmTrialRegistration.Show()
            End If
        Else
            MsgBox("Internet conection not found. Can't verify license. Plz. connect internet and try again", MsgBoxStyle.Information, Application_Name)
            Application.Exit()
        End If

    End Sub

    Public Sub Check_Validity()
        Dim KeyExpDays As Integer
        Dim TotalKeyDays, RemainingDays As TimeSpan

        lblLicenseKey.Text = "Licence Key : " & dt_licence.Rows(0).Item("licence_key")
        lblActivation_Date.Text = Convert.ToDateTime(dt_licence.Rows(0).Item("activation_date")).ToString("D")

        ' Val gives 0 for non-numeric text, so expiry then equals activation.
        KeyExpDays = Val(dt_licence.Rows(0).Item("key_validity"))
        lblExpiryDate.Text = Convert.ToDateTime(lblActivation_Date.Text).AddDays(KeyExpDays).ToString("D")
        ' Both dates are re-parsed from long-date text, so times are dropped and the total equals
        ' KeyExpDays.
        TotalKeyDays = Convert.ToDateTime(lblExpiryDate.Text) - Convert.ToDateTime(lblActivation_Date.Text)
        ' Days truncates partial days: 29.6 days left shows 29.
        RemainingDays = Convert.ToDateTime(lblExpiryDate.Text) - Convert.ToDateTime(Now.ToString)
        lblKeyValidity.Text = TotalKeyDays.Days & " Days"
        Dim i As Integer = RemainingDays.Days
        ' A negative count means expired, and a count above the total means the clock is before
        ' activation; both become 0 and InActive.
        Select Case i
            Case Is <= TotalKeyDays.Days
                If i < 0 Then
                    i = 0
                    Me.lblLicenseStatus.Text = "License Status : InActive"
                Else
                    i = RemainingDays.Days
                    lblLicenseStatus.Text = "License Status : Active"
                End If
            Case Else
                i = 0
                Me.lblLicenseStatus.Text = "License Status : InActive"
        End Select
        lblRemainingDays.Text = i & " Days"
        lblLicensedTo.Text = "Licensed To : " & dt_licence.Rows(0).Item("company_name")
        ' Zero days, even with Active status, shows Close and never starts the timer.
        If i = 0 Then
            btnClose.Visible = True
            Exit Sub
        End If
        Timer1.Enabled = True
        Timer1.Interval = 50
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub LnkFacebook_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LnkFacebook.LinkClicked
        Process.Start("https://www.facebook.com/softwarevendorpage/")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        frmObtainKey.Show()
    End Sub
End Class
