' STAND-IN, not the real library: Visual Basic PowerPacks' ShapeContainer / Shape / LineShape
' cannot be had here. This holds only the members the forms call, and draws their separator lines.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BorderWidth As Integer = 1

        Public MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Public Overrides Sub Draw(ByVal g As Graphics)
            Using vPen As New Pen(BorderColor, BorderWidth)
                g.DrawLine(vPen, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    ''' <summary>A transparent surface behind its parent's other controls that draws its shapes.</summary>
    Public Class ShapeContainer
        Inherits UserControl

        Public ReadOnly Property Shapes As New List(Of Shape)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each vShape As Shape In Shapes
                vShape.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
