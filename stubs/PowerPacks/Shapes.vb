' Stand-in for the Visual Basic PowerPacks (not available here): only the members that the
' designer of DRV8801EVM calls. A ShapeContainer paints its rectangles.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Public Enum FillStyle
    Transparent
    Solid
End Enum

Public Enum FillGradientStyle
    None
    Central
End Enum

Public MustInherit Class Shape
    Public Property Name As String

    Protected Friend MustOverride Sub Paint(ByVal g As Graphics)
End Class

Public Class RectangleShape
    Inherits Shape

    Public Property Location As Point
    Public Property Size As Size
    Public Property FillColor As Color = Color.Transparent
    Public Property FillGradientColor As Color = Color.Transparent
    Public Property FillStyle As FillStyle = FillStyle.Transparent
    Public Property FillGradientStyle As FillGradientStyle = FillGradientStyle.None

    ' FillColor when FillStyle is Solid; with a gradient style, blended from FillColor at the
    ' edges towards FillGradientColor at the centre.
    Protected Friend Overrides Sub Paint(ByVal g As Graphics)
        If FillStyle <> FillStyle.Solid Then Return
        Dim bounds As New Rectangle(Location, Size)
        If FillGradientStyle = FillGradientStyle.None Then
            Using brush As New SolidBrush(FillColor)
                g.FillRectangle(brush, bounds)
            End Using
        Else
            Using brush As New PathGradientBrush(New Point() {bounds.Location, New Point(bounds.Right, bounds.Top), New Point(bounds.Right, bounds.Bottom), New Point(bounds.Left, bounds.Bottom)})
                brush.CenterColor = FillGradientColor
                brush.SurroundColors = New Color() {FillColor}
                g.FillRectangle(brush, bounds)
            End Using
        End If
    End Sub
End Class

Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New List(Of Shape)

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each item As Shape In Shapes
            item.Paint(e.Graphics)
        Next
    End Sub
End Class
