' Stand-in for the Visual Basic PowerPacks line shapes (ShapeContainer, Shape, LineShape), which no
' registry serves here: only the members that the game's designers call, written from those callers.

Public MustInherit Class Shape
    Public Property Name As String
End Class

Public Class LineShape
    Inherits Shape
    Public Property BorderWidth As Integer = 1
    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer
End Class

''' <summary>
''' Paints its lines from (X1, Y1) to (X2, Y2); the parent's background shows everywhere else.
''' </summary>
Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New List(Of Shape)

    Public Sub New()
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each x As LineShape In Shapes.OfType(Of LineShape)()
            Using vPen As New Pen(ForeColor, x.BorderWidth)
                e.Graphics.DrawLine(vPen, x.X1, x.Y1, x.X2, x.Y2)
            End Using
        Next
    End Sub
End Class
