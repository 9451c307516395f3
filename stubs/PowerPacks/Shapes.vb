' Stand-in for Microsoft.VisualBasic.PowerPacks (not to be had here): only the members that the
' designers call. The container draws its lines on its parent, so it covers no control beside it.

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Public Sub New()
            Visible = False
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then AddHandler Parent.Paint, AddressOf PaintShapes
        End Sub

        Private Sub PaintShapes(ByVal sender As Object, ByVal e As PaintEventArgs)
            For Each line As LineShape In Shapes
                Using pen As New Pen(line.BorderColor)
                    e.Graphics.DrawLine(pen, Left + line.X1, Top + line.Y1, Left + line.X2, Top + line.Y2)
                End Using
            Next
        End Sub
    End Class
End Namespace
