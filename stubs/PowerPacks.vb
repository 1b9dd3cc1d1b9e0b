' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had here. It holds only what
' Form1's designer code calls: a ShapeContainer placed on a group box that draws its LineShapes.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property BorderStyle As Drawing2D.DashStyle = Drawing2D.DashStyle.Solid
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
            For Each line As LineShape In Shapes
                Using pen As New Pen(line.BorderColor)
                    pen.DashStyle = line.BorderStyle
                    e.Graphics.DrawLine(pen, line.X1, line.Y1, line.X2, line.Y2)
                End Using
            Next
        End Sub
    End Class
End Namespace
