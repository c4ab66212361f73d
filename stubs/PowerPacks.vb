' Stand-in for Microsoft.VisualBasic.PowerPacks (not to be had here): only the members that
' Form1.Designer.vb uses. ShapeContainer draws each LineShape in Shapes from (X1, Y1) to (X2, Y2).
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property Enabled As Boolean = True
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        ' The lines scale with the form, as the controls beside them do.
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each line As LineShape In Shapes
                line.X1 = CInt(line.X1 * factor.Width)
                line.X2 = CInt(line.X2 * factor.Width)
                line.Y1 = CInt(line.Y1 * factor.Height)
                line.Y2 = CInt(line.Y2 * factor.Height)
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each line As LineShape In Shapes
                e.Graphics.DrawLine(Pens.Black, line.X1, line.Y1, line.X2, line.Y2)
            Next
        End Sub
    End Class
End Namespace
