' Stand-in for the RLaboratory.Windows shape control library: only the members that
' Form1.Designer.vb uses. Shape paints its ShapeStyle, filled with FillColor1 where FillStyle
' is Solid and outlined in BorderColor where BorderStyle is Solid.
Namespace RLaboratory.Windows

    Public Enum BorderStyles
        None
        Solid
    End Enum

    Public Enum FillStyles
        Transparent
        Solid
    End Enum

    Public Enum Directions
        None
    End Enum

    Public Enum ShapeStyles
        Rectangle
        TriangleLeft
    End Enum

    Public Class Shape
        Inherits Control

        Public Property BorderColor As Color = Color.Black
        Public Property BorderStyle As BorderStyles = BorderStyles.Solid
        Public Property FillColor1 As Color = Color.White
        Public Property FillColor2 As Color = Color.Black
        Public Property FillStyle As FillStyles = FillStyles.Solid
        Public Property GradientDirection As Directions = Directions.None
        Public Property LineDirection As Directions = Directions.None
        Public Property Shape As ShapeStyles = ShapeStyles.Rectangle

        ' The corners of the shape, inside the control's client area.
        Private Function Outline() As Point()
            Dim r As Integer = Width - 1, b As Integer = Height - 1
            If Shape = ShapeStyles.TriangleLeft Then
                Return New Point() {New Point(0, b \ 2), New Point(r, 0), New Point(r, b)}
            End If
            Return New Point() {New Point(0, 0), New Point(r, 0), New Point(r, b), New Point(0, b)}
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If FillStyle = FillStyles.Solid Then
                Using brush As New SolidBrush(FillColor1)
                    e.Graphics.FillPolygon(brush, Outline())
                End Using
            End If
            If BorderStyle = BorderStyles.Solid Then
                Using pen As New Pen(BorderColor)
                    e.Graphics.DrawPolygon(pen, Outline())
                End Using
            End If
        End Sub
    End Class
End Namespace
