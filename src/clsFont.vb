Option Explicit On
Imports System.Drawing.Text
''' <summary>
''' Each method loads its font file into a new PrivateFontCollection and applies the first family
''' found in that file, by its name, in regular style at the given size. (Mono's GDI+ cannot
''' measure a font made from a private collection's family, so the family must also be installed.)
''' </summary>
Public Class clsFont

    Public Shared Sub Bar_Code_Font(ByVal CustomInput_Name As TextBox, ByVal Font_Size As Integer)
        Dim pfc As New PrivateFontCollection()
        ' The path is relative, so it resolves against the working directory at run time. The
        ' Resources folder must sit there.
        Dim FontPath As String = "Resources\BCF.ttf"
        pfc.AddFontFile(FontPath)
        CustomInput_Name.Font = New Font(pfc.Families(0).Name, Font_Size, FontStyle.Regular)
    End Sub

    Public Shared Sub Hindi_Font(ByVal CustomInput_Name As TextBox, ByVal Font_Size As Integer)
        Dim pfc As New PrivateFontCollection()
        Dim FontPath As String = "Resources\Kruti_Dev_010.ttf"
        pfc.AddFontFile(FontPath)
        CustomInput_Name.Font = New Font(pfc.Families(0).Name, Font_Size, FontStyle.Regular)
    End Sub

    Public Shared Sub Bengla_Font(ByVal CustomInput_Name As TextBox, ByVal Font_Size As Integer)
        Dim pfc As New PrivateFontCollection()
        Dim FontPath As String = "Resources\sutonnyMJ.ttf"
        pfc.AddFontFile(FontPath)
        CustomInput_Name.Font = New Font(pfc.Families(0).Name, Font_Size, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' The list view variants set the font of the whole control, so every item in the list uses it.
    ''' </summary>
    Public Shared Sub Hindi_Font_LV(ByVal lv As ListView, ByVal Font_Size As Integer)
        Dim pfc As New PrivateFontCollection()
        Dim FontPath As String = "Resources\Kruti_Dev_010.ttf"
        pfc.AddFontFile(FontPath)
        lv.Font = New Font(pfc.Families(0).Name, Font_Size, FontStyle.Regular)
    End Sub

    Public Shared Sub Bengla_Font_LV(ByVal lv As ListView, ByVal Font_Size As Integer)
        Dim pfc As New PrivateFontCollection()
        Dim FontPath As String = "Resources\sutonnyMJ.ttf"
        pfc.AddFontFile(FontPath)
        lv.Font = New Font(pfc.Families(0).Name, Font_Size, FontStyle.Regular)
    End Sub


End Class
