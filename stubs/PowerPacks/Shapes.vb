' Stand-in for the Microsoft.VisualBasic.PowerPacks shapes, which are not to be had here:
' only the members Form1.Designer.vb uses. The container paints its shapes over the form's background.

Public Enum BackStyle
    Transparent
    Opaque
End Enum

Public MustInherit Class Shape
    Public Property Name As String
    Public Property BackColor As Color
    Public Property BackStyle As BackStyle
    Public Property Location As Point
    Public Property Size As Size
End Class

Public Class RectangleShape
    Inherits Shape
End Class

Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New List(Of Shape)

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
        MyBase.ScaleControl(factor, specified)
        For Each s As Shape In Shapes
            s.Location = Point.Round(New PointF(s.Location.X * factor.Width, s.Location.Y * factor.Height))
            s.Size = Size.Round(New SizeF(s.Size.Width * factor.Width, s.Size.Height * factor.Height))
        Next
    End Sub

    ''' <summary>
    ''' Fills opaque shapes only and draws no outline, unlike PowerPacks, whose rectangle shapes
    ''' also paint a border.
    ''' </summary>
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each s As Shape In Shapes
            If s.BackStyle = BackStyle.Opaque Then
                Using brush As New SolidBrush(s.BackColor)
                    e.Graphics.FillRectangle(brush, New Rectangle(s.Location, s.Size))
                End Using
            End If
        Next
    End Sub
End Class
