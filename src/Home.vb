' Defines a Windows Forms window that holds a SQL Server Compact connection object and the menu
' items, toolbar button and separators of its menus. The constructor runs InitializeComponent.
' Dispose releases the designer's component container and then the base form. The connection is
' built from the string MCP.cn() returns when each form is constructed, and nothing in this class
' opens it.
Imports System.Data.SqlServerCe
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Home
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Created once for each Home instance, before the constructor body runs. Constructing a
    ''' SqlCeConnection does not open it, so code that uses it must call Open before running
    ''' commands.
    ''' </summary>
    Dim Connnayan_hospital As New SqlCeConnection(MCP.cn())

    ''' <summary>
    ''' Field initializers such as the connection above run before InitializeComponent. MCP.cn() is
    ''' therefore called even if building the controls later throws.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally ensures the base Form still releases its own resources when disposing the
        ' component container throws.
        Try
            ' components is disposed only on an explicit Dispose call, when disposing is True, and
            ' only if the container is not Nothing. When the call comes from finalization, managed
            ' objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any method with a Handles clause naming one is
    ''' attached when the field is assigned and detached when it is reassigned. Each field stays
    ''' Nothing until it is assigned, so handlers cannot fire before then.
    ''' </summary>
    Friend WithEvents DrugStockBalanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LowStockDrugsReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExpireInCurrentMonthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrugsExpireInNextMonthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrugsExpireAfter1MonthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrugsExpireAfter2MonthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LensToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LensStockReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LowLensStockBalanceReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrameToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrameStockBalanceReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LowFrameStockReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiscellaneousToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiscellaneousStockBalanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LowMiscellaneousStockReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PatientPaymentsDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdviceListsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeesPerformanceReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoctorsPatientCountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DBUtilityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateReportHeaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents duecollection As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckForUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainingMedeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateReportHeaderToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObtainNewLicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
