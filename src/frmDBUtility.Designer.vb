<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDBUtility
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDBUtility))
        Me.btnDeleteDB = New System.Windows.Forms.Button()
        Me.btnCreateDB = New System.Windows.Forms.Button()
        Me.UcForm22 = New Eye_Hospital.ucForm2()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'btnDeleteDB
        '
        Me.btnDeleteDB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteDB.Location = New System.Drawing.Point(24, 60)
        Me.btnDeleteDB.Name = "btnDeleteDB"
        Me.btnDeleteDB.Size = New System.Drawing.Size(225, 56)
        Me.btnDeleteDB.TabIndex = 1
        Me.btnDeleteDB.Text = "Delete Current Database"
        Me.btnDeleteDB.UseVisualStyleBackColor = True
        '
        'btnCreateDB
        '
        Me.btnCreateDB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateDB.Location = New System.Drawing.Point(265, 60)
        Me.btnCreateDB.Name = "btnCreateDB"
        Me.btnCreateDB.Size = New System.Drawing.Size(275, 56)
        Me.btnCreateDB.TabIndex = 2
        Me.btnCreateDB.Text = "Create New Database"
        Me.btnCreateDB.UseVisualStyleBackColor = True
        '
        'UcForm22
        '
        Me.UcForm22.BackgroundImage = CType(resources.GetObject("UcForm22.BackgroundImage"), System.Drawing.Image)
        Me.UcForm22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UcForm22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UcForm22.Location = New System.Drawing.Point(0, 0)
        Me.UcForm22.Name = "UcForm22"
        Me.UcForm22.Size = New System.Drawing.Size(562, 178)
        Me.UcForm22.TabIndex = 0
        Me.UcForm22.Title = Nothing
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(265, 55)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(275, 56)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Create New Database"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(24, 55)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(225, 56)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Delete Current Database"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(24, 126)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(516, 40)
        Me.ProgressBar1.TabIndex = 5
        '
        'frmDBUtility
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(562, 178)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.UcForm22)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDBUtility"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDBUtility"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UcForm21 As Eye_Hospital.ucForm2
    Friend WithEvents btnDeleteDB As System.Windows.Forms.Button
    Friend WithEvents btnCreateDB As System.Windows.Forms.Button
    Friend WithEvents UcForm22 As Eye_Hospital.ucForm2
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
