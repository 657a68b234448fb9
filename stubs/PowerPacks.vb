'Stand-in for Microsoft.VisualBasic.PowerPacks, which can't be had here: only the members that
'Projeto's Form_PRINCIPAL uses. The ShapeContainer is a control that draws the outline of each
'rectangle it holds.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property Location As Point
        Public Property Size As Size

        Friend MustOverride Sub Desenha(ByVal g As Graphics)
    End Class

    Public Class RectangleShape
        Inherits Shape

        Friend Overrides Sub Desenha(ByVal g As Graphics)
            g.DrawRectangle(SystemPens.ControlText, New Rectangle(Location, Size))
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each Forma In Shapes
                Forma.Desenha(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
