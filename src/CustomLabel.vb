''' <summary>
''' Label preset to white bold-italic Times New Roman on a transparent background, with a helper
''' that builds fonts from style flags.
''' </summary>
Public Class CustomLabel
    Inherits Label
    Public Sub New()
        BackColor = Color.Transparent
        ForeColor = System.Drawing.Color.White
        Me.Font = New Font("Times New Roman", 16, FontStyle.Bold Or FontStyle.Italic)
    End Sub
    Public Function CreateFont(ByVal fontName As String, ByVal fontSize As Integer, ByVal isBold As Boolean, ByVal isItalic As Boolean, ByVal isStrikeout As Boolean) As Font

        ' Starts from Regular and ORs in one bit per true flag, so all false gives a regular font
        ' and bold plus italic gives Bold Or Italic.
        Dim fontStyles As FontStyle = FontStyle.Regular
        If isBold Then
            fontStyles = fontStyles Or FontStyle.Bold
        End If

        If isItalic Then
            fontStyles = fontStyles Or FontStyle.Italic
        End If
        If isStrikeout Then
            fontStyles = fontStyles Or FontStyle.Strikeout
        End If
        Dim newFont As New Font(fontName, fontSize, fontStyles)
        Return newFont
    End Function
End Class
