<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdateCheck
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblTitleText = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.labelReleaseNotes = New System.Windows.Forms.Label
        Me.labelUpdate = New System.Windows.Forms.Label
        Me.labelDescription = New System.Windows.Forms.Label
        Me.txtReleaseNotes = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblTitleText)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(705, 34)
        Me.Panel1.TabIndex = 1
        '
        'lblTitleText
        '
        Me.lblTitleText.AutoSize = True
        Me.lblTitleText.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleText.ForeColor = System.Drawing.Color.White
        Me.lblTitleText.Location = New System.Drawing.Point(12, 7)
        Me.lblTitleText.Name = "lblTitleText"
        Me.lblTitleText.Size = New System.Drawing.Size(63, 18)
        Me.lblTitleText.TabIndex = 1
        Me.lblTitleText.Text = "Label1"
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.close_sq
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Location = New System.Drawing.Point(670, -1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(34, 34)
        Me.Button2.TabIndex = 0
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Location = New System.Drawing.Point(666, -1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(41, 34)
        Me.Button1.TabIndex = 2
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.btnUpdate)
        Me.Panel2.Controls.Add(Me.labelReleaseNotes)
        Me.Panel2.Controls.Add(Me.labelUpdate)
        Me.Panel2.Controls.Add(Me.labelDescription)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 34)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(705, 113)
        Me.Panel2.TabIndex = 2
        '
        'btnUpdate
        '
        Me.btnUpdate.BackgroundImage = My.Resources.Resources.update
        Me.btnUpdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUpdate.Location = New System.Drawing.Point(529, 14)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(163, 80)
        Me.btnUpdate.TabIndex = 10
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'labelReleaseNotes
        '
        Me.labelReleaseNotes.AutoSize = True
        Me.labelReleaseNotes.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.labelReleaseNotes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelReleaseNotes.Location = New System.Drawing.Point(7, 82)
        Me.labelReleaseNotes.Name = "labelReleaseNotes"
        Me.labelReleaseNotes.Size = New System.Drawing.Size(98, 17)
        Me.labelReleaseNotes.TabIndex = 9
        Me.labelReleaseNotes.Text = "Release Notes:"
        '
        'labelUpdate
        '
        Me.labelUpdate.AutoSize = True
        Me.labelUpdate.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.labelUpdate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelUpdate.Location = New System.Drawing.Point(6, 19)
        Me.labelUpdate.MaximumSize = New System.Drawing.Size(560, 0)
        Me.labelUpdate.Name = "labelUpdate"
        Me.labelUpdate.Size = New System.Drawing.Size(227, 19)
        Me.labelUpdate.TabIndex = 8
        Me.labelUpdate.Text = "A new version of {0} is available!"
        '
        'labelDescription
        '
        Me.labelDescription.AutoSize = True
        Me.labelDescription.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.labelDescription.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelDescription.Location = New System.Drawing.Point(7, 47)
        Me.labelDescription.MaximumSize = New System.Drawing.Size(550, 0)
        Me.labelDescription.Name = "labelDescription"
        Me.labelDescription.Size = New System.Drawing.Size(480, 15)
        Me.labelDescription.TabIndex = 7
        Me.labelDescription.Text = "{0} {1} is now available. You have version {2} installed. Would you like to downl" & _
            "oad it now?"
        '
        'txtReleaseNotes
        '
        Me.txtReleaseNotes.BackColor = System.Drawing.Color.Cornsilk
        Me.txtReleaseNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReleaseNotes.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtReleaseNotes.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReleaseNotes.Location = New System.Drawing.Point(0, 147)
        Me.txtReleaseNotes.Multiline = True
        Me.txtReleaseNotes.Name = "txtReleaseNotes"
        Me.txtReleaseNotes.Size = New System.Drawing.Size(705, 258)
        Me.txtReleaseNotes.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.ProgressBar1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 411)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(705, 49)
        Me.Panel3.TabIndex = 4
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(11, 7)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(682, 34)
        Me.ProgressBar1.TabIndex = 0
        '
        'frmUpdateCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bg8
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(705, 460)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.txtReleaseNotes)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmUpdateCheck"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmUpdateCheck"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As Eye_Hospital.CustomLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Private WithEvents labelReleaseNotes As System.Windows.Forms.Label
    Private WithEvents labelUpdate As System.Windows.Forms.Label
    Private WithEvents labelDescription As System.Windows.Forms.Label
    Friend WithEvents txtReleaseNotes As System.Windows.Forms.TextBox
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lblTitleText As System.Windows.Forms.Label
End Class
