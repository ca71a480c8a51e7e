''' <summary>
''' A form for browsing character codes 1 to 126 next to the characters they produce in the fonts
''' applied by clsFont. On load, FillList builds the code and character columns, and then clsFont
''' sets the fonts of txtB and the list. Clicking a row shows its code in txtF and the matching
''' character in T1. Double-clicking a row appends its character to txtB. Button2 switches TextBox1
''' between two fonts, using the name in txtFontName as the current state. Button1 launches Charmap.
''' </summary>
Public Class frmBenglaTutor

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sFont As Font
        Dim strFont As String
        strFont = txtFontName.Text

        ' The switch depends on the exact text in txtFontName. Any other value changes nothing.
        If strFont = "SutonnyMJ" Then
            txtFontName.Text = "Verdana"
            sFont = New Font("Verdana", 12, FontStyle.Bold Or FontStyle.Italic)
            TextBox1.Font = sFont
        ElseIf strFont = "Verdana" Then
            txtFontName.Text = "SutonnyMJ"
            clsFont.Bengla_Font(Me.TextBox1, 16)
        End If

    End Sub
    Public Sub FillList()
        ListView1.View = View.Details
        ListView1.GridLines = True
        ListView1.FullRowSelect = True
        ' Column 0 holds the numeric code and column 1 holds the character it produces. Both
        ' headers are blank.
        ListView1.Columns.Add("", 50, HorizontalAlignment.Center)
        ListView1.Columns.Add("", 100, HorizontalAlignment.Center)

        Dim LVI As ListViewItem
        Dim s(2) As String

        ' Each code becomes its own character, for example 65 gives "A". Codes below 32 are
        ' control characters.
        For i As Integer = 1 To 126
            s(0) = CStr(i)
            s(1) = ChrW(i)
            LVI = New ListViewItem(s)
            ListView1.Items.Add(LVI)

        Next
    End Sub
    Private Sub ListView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.Click
        Dim lvi As ListViewItem
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        lvi = ListView1.SelectedItems(0)
        txtF.Text = lvi.SubItems.Item(0).Text
        ' The character is rebuilt from the code text in column 0, so "65" displays as "A".
        T1.Text = ChrW(CInt(lvi.SubItems.Item(0).Text))
        lvi = Nothing
    End Sub

    Private Sub frmBenglaTutor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillList()
        clsFont.Bengla_Font(Me.txtB, 18)
        clsFont.Bengla_Font_LV(Me.ListView1, 18)
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        System.Diagnostics.Process.Start("Charmap")
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick

        Dim lvi As ListViewItem
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        lvi = ListView1.SelectedItems(0)
        ' Repeated double-clicks build up a string in txtB, one character at a time.
        txtB.Text = txtB.Text + lvi.SubItems.Item(1).Text
        lvi = Nothing
    End Sub
End Class
