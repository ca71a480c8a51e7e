<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreview
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPreview))
        Me.t_patientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NewDataSet = New Eye_Hospital.NewDataSet
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lvParm = New System.Windows.Forms.ListView
        Me.serial = New System.Windows.Forms.ColumnHeader
        Me.field = New System.Windows.Forms.ColumnHeader
        Me.value = New System.Windows.Forms.ColumnHeader
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        CType(Me.t_patientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        't_patientBindingSource
        '
        Me.t_patientBindingSource.DataMember = "t_patient"
        Me.t_patientBindingSource.DataSource = Me.NewDataSet
        '
        'NewDataSet
        '
        Me.NewDataSet.DataSetName = "NewDataSet"
        Me.NewDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel2.Controls.Add(Me.lvParm)
        Me.Panel2.Controls.Add(Me.ReportViewer1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1018, 579)
        Me.Panel2.TabIndex = 1
        '
        'lvParm
        '
        Me.lvParm.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.serial, Me.field, Me.value})
        Me.lvParm.Location = New System.Drawing.Point(477, 114)
        Me.lvParm.Name = "lvParm"
        Me.lvParm.Size = New System.Drawing.Size(453, 185)
        Me.lvParm.TabIndex = 1
        Me.lvParm.UseCompatibleStateImageBehavior = False
        Me.lvParm.View = System.Windows.Forms.View.Details
        Me.lvParm.Visible = False
        '
        'serial
        '
        Me.serial.Text = "Serial"
        Me.serial.Width = 39
        '
        'field
        '
        Me.field.Text = "Field"
        Me.field.Width = 155
        '
        'value
        '
        Me.value.Text = "Value"
        Me.value.Width = 244
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "t_patient"
        ReportDataSource1.Value = Me.t_patientBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Eye_Hospital.rpt_Registration.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1018, 579)
        Me.ReportViewer1.TabIndex = 2
        '
        'frmPreview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 579)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPreview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Report"
        CType(Me.t_patientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lvParm As System.Windows.Forms.ListView
    Friend WithEvents serial As System.Windows.Forms.ColumnHeader
    Friend WithEvents field As System.Windows.Forms.ColumnHeader
    Friend WithEvents value As System.Windows.Forms.ColumnHeader
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents t_patientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NewDataSet As Eye_Hospital.NewDataSet
End Class
