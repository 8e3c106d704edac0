' Stand-in for Microsoft.VisualBasic.PowerPacks (the Visual Basic Power Packs line shapes), which
' no package registry serves. Only the members that the form designers use: a ShapeContainer
' control takes shapes through Shapes.AddRange and draws the visible lines.
Imports System.Collections.Generic

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property Visible As Boolean = True
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer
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
            Using pen As New Pen(ForeColor)
                For Each line As LineShape In Shapes.OfType(Of LineShape)()
                    If line.Visible Then e.Graphics.DrawLine(pen, line.X1, line.Y1, line.X2, line.Y2)
                Next
            End Using
        End Sub
    End Class

End Namespace
