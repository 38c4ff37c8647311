' Stand-in for the shapes of Microsoft.VisualBasic.PowerPacks, which no package registry serves
' here: a small working replacement with the members that the designers of 003_SaveourEarth and
' 004_BarChartGenerator call.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' A shape that a ShapeContainer draws, in the container's coordinates.
    ''' </summary>
    Public MustInherit Class Shape
        Public Property Name As String

        Friend MustOverride Sub Draw(graphics As Graphics)
    End Class

    ''' <summary>
    ''' A line from X1, Y1 to X2, Y2.
    ''' </summary>
    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(graphics As Graphics)
            graphics.DrawLine(Pens.Black, X1, Y1, X2, Y2)
        End Sub
    End Class

    ''' <summary>
    ''' The outline of a rectangle at Location with Size.
    ''' </summary>
    Public Class RectangleShape
        Inherits Shape

        Public Property Location As Point
        Public Property Size As Size

        Friend Overrides Sub Draw(graphics As Graphics)
            graphics.DrawRectangle(Pens.Black, New Rectangle(Location, Size))
        End Sub
    End Class

    ''' <summary>
    ''' Holds the shapes and draws them on its parent's surface, beneath the parent's controls. The
    ''' container itself stays hidden, so it covers nothing that the parent shows or paints. When
    ''' the form scales its controls, the shapes scale with them.
    ''' </summary>
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Private shapeScale As New SizeF(1, 1)

        Public Sub New()
            Visible = False
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then
                AddHandler Parent.Paint, AddressOf PaintShapes
            End If
        End Sub

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            shapeScale = New SizeF(shapeScale.Width * factor.Width, shapeScale.Height * factor.Height)
        End Sub

        Private Sub PaintShapes(sender As Object, e As PaintEventArgs)
            Dim state = e.Graphics.Save()
            e.Graphics.TranslateTransform(Left, Top)
            e.Graphics.ScaleTransform(shapeScale.Width, shapeScale.Height)
            For Each shape In Shapes
                shape.Draw(e.Graphics)
            Next
            e.Graphics.Restore(state)
        End Sub
    End Class
End Namespace
