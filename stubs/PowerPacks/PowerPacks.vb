' Stand-in for Microsoft.VisualBasic.PowerPacks, which no package registry serves: only the members that
' frmOrder's designer uses. The container takes no room of its own, since under Mono a full-size child
' window hides the controls beside it; it draws its shapes in its parent's Paint, under the other
' controls, and scales them with the form.

Public MustInherit Class Shape
    Public Property Name As String
    Public Property BorderColor As Color

    Friend MustOverride Sub Draw(ByVal g As Graphics, ByVal origin As Point)
    Friend MustOverride Sub Scale(ByVal factor As SizeF)
End Class

Public Class LineShape
    Inherits Shape

    Public Property X1 As Integer
    Public Property X2 As Integer
    Public Property Y1 As Integer
    Public Property Y2 As Integer

    Friend Overrides Sub Draw(ByVal g As Graphics, ByVal origin As Point)
        Using pen As New Pen(Me.BorderColor)
            g.DrawLine(pen, origin.X + Me.X1, origin.Y + Me.Y1, origin.X + Me.X2, origin.Y + Me.Y2)
        End Using
    End Sub

    Friend Overrides Sub Scale(ByVal factor As SizeF)
        Me.X1 = CInt(Me.X1 * factor.Width)
        Me.X2 = CInt(Me.X2 * factor.Width)
        Me.Y1 = CInt(Me.Y1 * factor.Height)
        Me.Y2 = CInt(Me.Y2 * factor.Height)
    End Sub
End Class

Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New List(Of Shape)

    Protected Overrides Sub SetBoundsCore(ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal specified As BoundsSpecified)
        MyBase.SetBoundsCore(x, y, 0, 0, specified)
    End Sub

    Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
        MyBase.ScaleControl(factor, specified)
        For Each item As Shape In Me.Shapes
            item.Scale(factor)
        Next
    End Sub

    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        MyBase.OnParentChanged(e)
        If Me.Parent IsNot Nothing Then AddHandler Me.Parent.Paint, AddressOf Me.Parent_Paint
    End Sub

    Private Sub Parent_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        For Each item As Shape In Me.Shapes
            item.Draw(e.Graphics, Me.Location)
        Next
    End Sub
End Class
