''' <summary>
''' Combo box whose constructor presets black-on-white colors, bold 11-point Times New Roman text
''' and a 280-pixel width.
''' </summary>
Public Class CustomComboBox
    Inherits ComboBox
    Public Sub New()
        Me.BackColor = Color.White
        Me.ForeColor = Color.Black
        Me.DropDownStyle = ComboBoxStyle.DropDownList ' no inputting possible
        Me.Height = 35
        Me.Width = 280
        Me.Font = New Font("Times New Roman", 11, FontStyle.Bold)
    End Sub

End Class
