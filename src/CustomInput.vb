''' <summary>
''' Text box that switches to one background and text color pair when the pointer hovers and back to
''' another when it leaves. Four color fields, seeded in the constructor and exposed through
''' matching properties, hold both pairs; the event handlers only read them, so a changed property
''' shows at the next hover or leave.
''' </summary>
Public Class CustomInput
    Inherits TextBox
    Private Mover, Mleave, MoverText, MleaveText As Color
    Public Sub New()
        Mover = Color.AliceBlue
        Mleave = Color.White
        MoverText = Color.MidnightBlue
        MleaveText = Color.Black

        Me.BackColor = Color.White
        Me.ForeColor = Color.Black
    End Sub
    Public Property MouseOver() As Color
        Get
            Return Mover
        End Get
        Set(ByVal value As Color)
            Mover = value
        End Set
    End Property
    Public Property MouseGone() As Color
        Get
            Return Mleave
        End Get
        Set(ByVal value As Color)
            Mleave = value
        End Set
    End Property
    Public Property MouseOverForeColor() As Color
        Get
            Return MoverText
        End Get
        Set(ByVal value As Color)
            MoverText = value
        End Set
    End Property
    Public Property MouseGoneForeColor() As Color
        Get
            Return MleaveText
        End Get
        Set(ByVal value As Color)
            MleaveText = value
        End Set
    End Property
    ''' <summary>
    ''' MouseHover is raised only after the pointer rests briefly over the box, so the hover colors
    ''' appear after that pause rather than on entry.
    ''' </summary>
    Private Sub CustomInput_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        Me.BackColor = MouseOver
        Me.ForeColor = MoverText
    End Sub
    Private Sub CustomInput_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        Me.BackColor = Mleave
        Me.ForeColor = MleaveText
    End Sub
End Class
