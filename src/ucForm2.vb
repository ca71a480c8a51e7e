''' <summary>
''' The frame of a form that has no border of its own (frmDBUtility): a title bar with the form's
''' title and a button that closes the form. The form's designer gives it its background image.
''' </summary>
Public Class ucForm2

    Public Property Title() As String
        Get
            Return lblTitle.Text
        End Get
        Set(ByVal value As String)
            lblTitle.Text = value
        End Set
    End Property

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.FindForm().Close()
    End Sub

End Class
