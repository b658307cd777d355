' Stand-in for Microsoft.VisualBasic.PowerPacks, which no package registry here serves. It holds
' only what Form1.Designer.vb uses: a ShapeContainer that draws its LineShapes on the control it is
' added to, behind that control's labels.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using p As New Pen(BorderColor)
                g.DrawLine(p, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control
        Public ReadOnly Property Shapes As New List(Of Shape)

        Public Sub New()
            ' The lines are drawn on the parent itself, so no window of this control hides the
            ' labels that stand over them.
            Visible = False
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then AddHandler Parent.Paint, AddressOf PaintShapes
        End Sub

        Private Sub PaintShapes(ByVal sender As Object, ByVal e As PaintEventArgs)
            e.Graphics.TranslateTransform(Left, Top)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
            e.Graphics.ResetTransform()
        End Sub
    End Class

End Namespace
