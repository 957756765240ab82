' Stand-in for the Visual Basic PowerPacks shapes, which can't be had here: a ShapeContainer control
' that draws the shapes it holds, and the LineShape that 033_SelectDataType puts in it.

''' <summary>A control that draws its shapes on its own surface.</summary>
Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New List(Of Shape)

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each item As Shape In Shapes
            item.Draw(e.Graphics)
        Next
    End Sub
End Class

''' <summary>A shape that a ShapeContainer draws.</summary>
Public MustInherit Class Shape
    Public Property Name As String

    Public MustOverride Sub Draw(ByVal g As Graphics)
End Class

''' <summary>A straight line from (X1, Y1) to (X2, Y2), BorderWidth pixels wide.</summary>
Public Class LineShape
    Inherits Shape

    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer
    Public Property BorderWidth As Integer = 1

    Public Overrides Sub Draw(ByVal g As Graphics)
        Using linePen As New Pen(Color.Black, BorderWidth)
            g.DrawLine(linePen, X1, Y1, X2, Y2)
        End Using
    End Sub
End Class
