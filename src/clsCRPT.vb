Public Class clsCRPT
    ''' <summary>
    ''' Appends one row of serial, field name and value to the preview form's parameter list. Row 0
    ''' starts a new print: an open or earlier preview is closed, so the next Show loads a new one.
    ''' </summary>
    Public Shared Sub Fill_Param(ByVal Serial As Integer, ByVal Field As String, ByVal Value As String)
        If Serial = 0 Then frmPreview.Close()
        Dim ITm As New ListViewItem(New String() {Serial, Field, Value})
        frmPreview.lvParm.Items.Add(ITm)
    End Sub

    Public Shared Sub Fill_frmRptPayments_Param(ByVal Serial As Integer, ByVal Field As String, ByVal Value As String)
        Dim ITm As New ListViewItem(New String() {Serial, Field, Value})
    End Sub

End Class
