' Stand-in for the Visual Basic PowerPacks shapes, which no package registry serves here. It holds
' only what frmMain's designer calls: a ShapeContainer control that draws its LineShapes and lets
' its parent's background and the other controls show around them.

Public MustInherit Class Shape

    Public Property Name As String

    Friend MustOverride Sub Draw(ByVal g As Graphics)

End Class

Public Class LineShape
    Inherits Shape

    Public Property BorderColor As Color = SystemColors.WindowText
    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer

    Friend Overrides Sub Draw(ByVal g As Graphics)
        Using pen As New Pen(BorderColor)
            g.DrawLine(pen, X1, Y1, X2, Y2)
        End Using
    End Sub

End Class

Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New List(Of Shape)

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each item As Shape In Shapes
            item.Draw(e.Graphics)
        Next
    End Sub

End Class
