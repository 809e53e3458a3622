' Stand-in for Visual Basic Power Packs (Microsoft.VisualBasic.PowerPacks), which can't be had
' here: only the members that the designer code calls. The container draws its lines.

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property BorderColor As Color = Color.Black
        Public Property BorderStyle As DashStyle = DashStyle.Solid
        Public Property Enabled As Boolean = True
        Public Property Name As String
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer
    End Class

    Public Class ShapeContainer
        Inherits UserControl

        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each line As LineShape In Shapes.OfType(Of LineShape)()
                Using pen As New Pen(line.BorderColor) With {.DashStyle = line.BorderStyle}
                    e.Graphics.DrawLine(pen, line.X1, line.Y1, line.X2, line.Y2)
                End Using
            Next
        End Sub
    End Class

End Namespace
