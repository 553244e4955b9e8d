' Stand-in for the Visual Basic Power Packs shapes (ShapeContainer, LineShape, RectangleShape),
' which are not to be had here: only the members that the forms' designers call. It draws the
' shapes for real, in black outlines, with a rectangle's FillColor when its FillStyle is Solid.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Enum FillStyle
        Transparent
        Solid
    End Enum

    ''' <summary>A shape that its ShapeContainer draws.</summary>
    Public MustInherit Class Shape
        Public Property Name As String

        Public MustOverride Sub Draw(g As Graphics)

        'Moves and sizes the shape with its container when the form scales to its font.
        Public MustOverride Sub Scale(factor As SizeF)
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Public Overrides Sub Draw(g As Graphics)
            g.DrawLine(Pens.Black, X1, Y1, X2, Y2)
        End Sub

        Public Overrides Sub Scale(factor As SizeF)
            X1 = CInt(X1 * factor.Width)
            X2 = CInt(X2 * factor.Width)
            Y1 = CInt(Y1 * factor.Height)
            Y2 = CInt(Y2 * factor.Height)
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape
        Public Property Location As Point
        Public Property Size As Size
        Public Property FillColor As Color
        Public Property FillGradientColor As Color
        Public Property FillStyle As FillStyle
        Public Property BackColor As Color
        Public Property Cursor As Cursor

        Public Overrides Sub Draw(g As Graphics)
            Dim rect As New Rectangle(Location, Size)
            If FillStyle = FillStyle.Solid Then
                Using brush As New SolidBrush(FillColor)
                    g.FillRectangle(brush, rect)
                End Using
            End If
            g.DrawRectangle(Pens.Black, rect)
        End Sub

        Public Overrides Sub Scale(factor As SizeF)
            Location = New Point(CInt(Location.X * factor.Width), CInt(Location.Y * factor.Height))
            Size = New Size(CInt(Size.Width * factor.Width), CInt(Size.Height * factor.Height))
        End Sub
    End Class

    ''' <summary>A control, behind the form's others, that paints its shapes.</summary>
    Public Class ShapeContainer
        Inherits Control
        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each s As Shape In Shapes
                s.Scale(factor)
            Next
        End Sub
    End Class
End Namespace
