' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had here: only what
' loadForm.Designer.vb uses. The container paints its lines, and a change of X2 repaints it.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Shapes As New ShapeCollection(Me)

        ' Lines keep their place beside the controls, which scale with the form's font.
        Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each line As LineShape In Shapes
                line.X1 = CInt(line.X1 * factor.Width)
                line.X2 = CInt(line.X2 * factor.Width)
                line.Y1 = CInt(line.Y1 * factor.Height)
                line.Y2 = CInt(line.Y2 * factor.Height)
            Next
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each line As LineShape In Shapes
                Using pen As New Pen(line.BorderColor, line.BorderWidth)
                    e.Graphics.DrawLine(pen, line.X1, line.Y1, line.X2, line.Y2)
                End Using
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)

        Private ReadOnly owner As ShapeContainer

        Public Sub New(ByVal owner As ShapeContainer)
            Me.owner = owner
        End Sub

        Public Shadows Sub AddRange(ByVal shapes As Shape())
            For Each shape As Shape In shapes
                shape.Parent = owner
            Next
            MyBase.AddRange(shapes)
            owner.Invalidate()
        End Sub
    End Class

    Public MustInherit Class Shape
        Public Property Parent As ShapeContainer
    End Class

    Public Class LineShape
        Inherits Shape

        Private x2Value As Integer

        Public Property Name As String
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        ''' <summary>
        ''' Unlike the real PowerPacks LineShape, which repaints when either end moves, this stub
        ''' repaints nothing when X1, Y1 or Y2 changes until something else invalidates the
        ''' container.
        ''' </summary>
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer

        Public Property X2 As Integer
            Get
                Return x2Value
            End Get
            Set(ByVal value As Integer)
                x2Value = value
                If Parent IsNot Nothing Then Parent.Invalidate()
            End Set
        End Property
    End Class
End Namespace
