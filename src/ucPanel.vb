''' <summary>
''' A titled panel of the dashboard: the heading over a list that fills the rest. The dashboard
''' builds the list's columns and items itself.
''' </summary>
Public Class ucPanel

    Public Property Heading() As String
        Get
            Return lblHeading.Text
        End Get
        Set(ByVal value As String)
            lblHeading.Text = value
        End Set
    End Property

End Class
