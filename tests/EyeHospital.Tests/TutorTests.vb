Imports System.Drawing.Text
Imports System.Reflection

''' <summary>Utility > Hindi and Bengali typing tutors: the character table, double-click to type, the language's font.</summary>
Public Class TutorTests

    <SetUp> Public Sub SetUp()
        UseScratchDatabase()
    End Sub

    <TearDown> Public Sub TearDown()
        CloseForms()
    End Sub

    ''' <summary>
    ''' Loads the font file into a private collection and returns its first family's name, so the
    ''' assertions compare against the name the file itself declares.
    ''' </summary>
    Private Shared Function FamilyOf(ByVal fontFile As String) As String
        Dim pfc As New PrivateFontCollection()
        pfc.AddFontFile(fontFile)
        Return pfc.Families(0).Name
    End Function

    ''' <summary>
    ''' Clearing the selection first leaves only the given item selected when the double-click is
    ''' raised.
    ''' </summary>
    Private Shared Sub DoubleClick(ByVal lv As ListView, ByVal index As Integer)
        lv.SelectedItems.Clear()
        lv.Items(index).Selected = True
        ' OnDoubleClick is protected on Control, so reflection raises the ListView's DoubleClick
        ' event directly.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lv, {EventArgs.Empty})
    End Sub

    <Test> Public Sub BengaliTutorTypesTheChosenCharacterInItsFont()
        Dim f As New frmBenglaTutor()
        f.Show()
        Pump()
        Assert.That(f.ListView1.Items.Count, [Is].EqualTo(126))
        Assert.That(f.txtB.Font.Name, [Is].EqualTo(FamilyOf("Resources/sutonnyMJ.ttf")))
        Assert.That(f.ListView1.Font.Name, [Is].EqualTo(FamilyOf("Resources/sutonnyMJ.ttf")))
        ' Indexes 64 and 65 type "A" and "B", so each item holds the character one code above its
        ' index.
        DoubleClick(f.ListView1, 64)
        DoubleClick(f.ListView1, 65)
        Assert.That(f.txtB.Text, [Is].EqualTo("AB"))
        ' The test expects two clicks on Button2 to leave the family name in txtFontName and
        ' TextBox1 in the tutor's font.
        f.Button2.PerformClick()
        f.Button2.PerformClick()
        Assert.That(f.txtFontName.Text, [Is].EqualTo("SutonnyMJ"))
        Assert.That(f.TextBox1.Font.Name, [Is].EqualTo(FamilyOf("Resources/sutonnyMJ.ttf")))
        Assert.That(Errors, [Is].Empty)
    End Sub

    <Test> Public Sub HindiTutorTypesTheChosenCharacterInItsFont()
        Dim f As New frmHindiTutor()
        f.Show()
        Pump()
        Assert.That(f.ListView1.Items.Count, [Is].EqualTo(126))
        Assert.That(f.txtB.Font.Name, [Is].EqualTo(FamilyOf("Resources/Kruti_Dev_010.ttf")))
        Assert.That(f.ListView1.Font.Name, [Is].EqualTo(FamilyOf("Resources/Kruti_Dev_010.ttf")))
        ' Index 96 yields "a", the same one-above-the-index mapping as the Bengali table.
        DoubleClick(f.ListView1, 96)
        Assert.That(f.txtB.Text, [Is].EqualTo("a"))
        f.Button2.PerformClick()
        f.Button2.PerformClick()
        Assert.That(f.txtFontName.Text, [Is].EqualTo("Kruti Dev 010"))
        Assert.That(f.TextBox1.Font.Name, [Is].EqualTo(FamilyOf("Resources/Kruti_Dev_010.ttf")))
        ' Errors must stay empty through the whole run.
        Assert.That(Errors, [Is].Empty)
    End Sub

End Class
