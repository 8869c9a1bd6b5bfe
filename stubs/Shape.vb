' Stand-in for the RLaboratory.Windows.Shape drawing control, which is not to be had here. It
' draws the one shape that the program uses, a vertical line down its middle, in the BorderColor
' that the designer sets.

Namespace RLaboratory.Windows

    Public Enum FillStyles
        Solid
        Gradient
    End Enum

    Public Enum ShapeStyles
        VerticalLine
    End Enum

    Public Class Shape
        Inherits Control

        Public Property BorderColor As Color = Color.Black
        Public Property FillColor1 As Color
        Public Property FillColor2 As Color
        Public Property FillStyle As FillStyles
        Public Property Shape As ShapeStyles

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using pen As New Pen(BorderColor)
                e.Graphics.DrawLine(pen, Width \ 2, 0, Width \ 2, Height)
            End Using
        End Sub

    End Class

End Namespace
