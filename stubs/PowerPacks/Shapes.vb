' Stand-in for Microsoft.VisualBasic.PowerPacks, which can't be had here. It holds only the members
' that StartUp_Form.Designer.vb uses: a ShapeContainer is a control that paints its shapes, and an
' OvalShape is drawn as an ellipse outline at its Location and Size.

Public MustInherit Class Shape
    Public Property Name As String
    Public Property Location As Point
    Public Property Size As Size

    Friend MustOverride Sub Draw(ByVal g As Graphics)
End Class

Public Class OvalShape
    Inherits Shape

    Public Property BackColor As Color
    Public Property FillGradientColor As Color
    Public Property SelectionColor As Color
    Public Property BackgroundImageLayout As ImageLayout
    Public Property BorderColor As Color = Color.Black
    Public Property BorderStyle As DashStyle = DashStyle.Solid
    Public Property BorderWidth As Integer = 1

    Friend Overrides Sub Draw(ByVal g As Graphics)
        Using pen As New Pen(BorderColor, BorderWidth)
            pen.DashStyle = BorderStyle
            g.DrawEllipse(pen, New Rectangle(Location, Size))
        End Using
    End Sub
End Class

Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New List(Of Shape)

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each s As Shape In Shapes
            s.Draw(e.Graphics)
        Next
    End Sub
End Class
