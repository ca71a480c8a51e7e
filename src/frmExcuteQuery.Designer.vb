<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExcuteQuery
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
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtSQLPath = New System.Windows.Forms.TextBox()
        Me.btnExcuteQuery = New System.Windows.Forms.Button()
        Me.btnSelectSQL = New System.Windows.Forms.Button()
        Me.txtSQL = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Moccasin
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.txtPassword)
        Me.Panel3.Controls.Add(Me.txtSQLPath)
        Me.Panel3.Controls.Add(Me.btnExcuteQuery)
        Me.Panel3.Controls.Add(Me.btnSelectSQL)
        Me.Panel3.Location = New System.Drawing.Point(11, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(707, 108)
        Me.Panel3.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(76, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Enter Password"
        '
        'txtPassword
        '
        Me.txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPassword.Location = New System.Drawing.Point(190, 66)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(228, 20)
        Me.txtPassword.TabIndex = 6
        '
        'txtSQLPath
        '
        Me.txtSQLPath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSQLPath.Location = New System.Drawing.Point(190, 20)
        Me.txtSQLPath.Name = "txtSQLPath"
        Me.txtSQLPath.Size = New System.Drawing.Size(505, 20)
        Me.txtSQLPath.TabIndex = 6
        '
        'btnExcuteQuery
        '
        Me.btnExcuteQuery.Enabled = False
        Me.btnExcuteQuery.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcuteQuery.Location = New System.Drawing.Point(424, 53)
        Me.btnExcuteQuery.Name = "btnExcuteQuery"
        Me.btnExcuteQuery.Size = New System.Drawing.Size(271, 43)
        Me.btnExcuteQuery.TabIndex = 5
        Me.btnExcuteQuery.Text = "Excute Script"
        Me.btnExcuteQuery.UseVisualStyleBackColor = True
        '
        'btnSelectSQL
        '
        Me.btnSelectSQL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectSQL.Location = New System.Drawing.Point(3, 3)
        Me.btnSelectSQL.Name = "btnSelectSQL"
        Me.btnSelectSQL.Size = New System.Drawing.Size(181, 50)
        Me.btnSelectSQL.TabIndex = 5
        Me.btnSelectSQL.Text = "Select SQL Script"
        Me.btnSelectSQL.UseVisualStyleBackColor = True
        '
        'txtSQL
        '
        Me.txtSQL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSQL.Location = New System.Drawing.Point(11, 126)
        Me.txtSQL.Multiline = True
        Me.txtSQL.Name = "txtSQL"
        Me.txtSQL.Size = New System.Drawing.Size(707, 348)
        Me.txtSQL.TabIndex = 12
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmExcuteQuery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 486)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.txtSQL)
        Me.Name = "frmExcuteQuery"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vision Expert - Excute Query"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtSQLPath As System.Windows.Forms.TextBox
    Friend WithEvents btnExcuteQuery As System.Windows.Forms.Button
    Friend WithEvents btnSelectSQL As System.Windows.Forms.Button
    Friend WithEvents txtSQL As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
