' Stands in for Microsoft's ReportViewer WinForms control (Microsoft.Reporting.WinForms.ReportViewer).
' It renders no layout: RefreshReport writes the report's title, parameters and data rows as plain
' text into a read-only TextBox that fills the control (Controls(0), named "ReportText").
Imports System.Windows.Forms

Public Class ReportViewer
    Inherits Control

    Private ReadOnly txtReport As New TextBox
    Private displayMode As DisplayMode = DisplayMode.Normal

    Public ReadOnly Property LocalReport As New LocalReport
    Public Property ZoomMode As ZoomMode = ZoomMode.Percent
    Public Property ZoomPercent As Integer = 100
    Public Property ProcessingMode As ProcessingMode = ProcessingMode.Local

    Public Sub New()
        txtReport.Name = "ReportText"
        txtReport.Font = New Drawing.Font(Drawing.FontFamily.GenericMonospace, 9.0!)
        txtReport.Multiline = True
        txtReport.ReadOnly = True
        txtReport.WordWrap = False
        txtReport.ScrollBars = ScrollBars.Both
        txtReport.BackColor = Drawing.Color.White
        Controls.Add(txtReport)
    End Sub

    ' Fills the control with the text box (Mono keeps a docked multiline TextBox at one line high).
    Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
        MyBase.OnLayout(e)
        txtReport.Bounds = ClientRectangle
    End Sub

    Public Sub SetDisplayMode(ByVal mode As DisplayMode)
        displayMode = mode
    End Sub

    Public Sub RefreshReport()
        txtReport.Text = LocalReport.Render()
    End Sub
End Class

Public Enum DisplayMode
    Normal
    PrintLayout
End Enum

Public Enum ZoomMode
    Percent
End Enum

Public Enum ProcessingMode
    Local
End Enum
