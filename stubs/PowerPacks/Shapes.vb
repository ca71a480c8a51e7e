' Stands in for Microsoft's Visual Basic Power Packs (Microsoft.VisualBasic.PowerPacks): the
' ShapeContainer control and the rectangle and line shapes it draws, as plain one-pixel outlines.
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' Shapes is a plain List painted in order; real Power Packs shapes also offer BorderWidth, fill
''' styles and mouse events, which are missing here.
''' </summary>
Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New List(Of Shape)

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each s In Shapes
            s.Draw(e.Graphics)
        Next
    End Sub
End Class

Public MustInherit Class Shape
    Public Property Name As String
    Public Property BorderColor As Color = SystemColors.WindowText

    Friend MustOverride Sub Draw(ByVal g As Graphics)
End Class

Public Class RectangleShape
    Inherits Shape

    Public Property Location As Point
    Public Property Size As Size

    Friend Overrides Sub Draw(ByVal g As Graphics)
        Using pen As New Pen(BorderColor)
            g.DrawRectangle(pen, New Rectangle(Location, Size))
        End Using
    End Sub
End Class

Public Class LineShape
    Inherits Shape

    Public Property X1 As Integer
    Public Property X2 As Integer
    Public Property Y1 As Integer
    Public Property Y2 As Integer

    Friend Overrides Sub Draw(ByVal g As Graphics)
        Using pen As New Pen(BorderColor)
            g.DrawLine(pen, X1, Y1, X2, Y2)
        End Using
    End Sub
End Class
