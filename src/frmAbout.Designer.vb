<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.lvLicenseInfo = New System.Windows.Forms.ListView()
        Me.SuspendLayout()
        '
        'lvLicenseInfo
        '
        Me.lvLicenseInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLicenseInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvLicenseInfo.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvLicenseInfo.FullRowSelect = True
        Me.lvLicenseInfo.GridLines = True
        Me.lvLicenseInfo.Location = New System.Drawing.Point(0, 0)
        Me.lvLicenseInfo.Name = "lvLicenseInfo"
        Me.lvLicenseInfo.Size = New System.Drawing.Size(572, 299)
        Me.lvLicenseInfo.TabIndex = 0
        Me.lvLicenseInfo.UseCompatibleStateImageBehavior = False
        Me.lvLicenseInfo.View = System.Windows.Forms.View.Details
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 299)
        Me.Controls.Add(Me.lvLicenseInfo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Eye Hospital Management System"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lvLicenseInfo As System.Windows.Forms.ListView
End Class
