' Stand-in for Visual Basic PowerPacks' ShapeContainer and LineShape, which can't be had here.
' It holds only what Regnemaskinen calls: a container that draws its visible lines on its parent,
' and lines whose ends and visibility redraw them when they change.

''' <summary>
''' A control that draws the visible line shapes it holds on its parent, under the parent's other
''' controls, and passes a click on a line to that line. It takes no room of its own.
''' </summary>
Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New List(Of LineShape)

    Protected Overrides Sub OnParentChanged(e As EventArgs)
        MyBase.OnParentChanged(e)
        AddHandler Parent.Paint, AddressOf DrawLines
        AddHandler Parent.MouseClick, AddressOf ClickLines
    End Sub

    Friend Sub Redraw()
        If Parent IsNot Nothing Then Parent.Invalidate()
    End Sub

    Private Sub DrawLines(sender As Object, e As PaintEventArgs)
        For Each line In Shapes
            If line.Visible Then e.Graphics.DrawLine(Pens.Black, line.X1, line.Y1, line.X2, line.Y2)
        Next
    End Sub

    Private Sub ClickLines(sender As Object, e As MouseEventArgs)
        For Each line In Shapes
            Dim area = Rectangle.FromLTRB(Math.Min(line.X1, line.X2), Math.Min(line.Y1, line.Y2), Math.Max(line.X1, line.X2), Math.Max(line.Y1, line.Y2))
            area.Inflate(2, 2)
            If line.Visible And area.Contains(e.Location) Then line.OnClick()
        Next
    End Sub
End Class

''' <summary>
''' A straight line from (X1, Y1) to (X2, Y2), drawn by the container it is added to.
''' </summary>
Public Class LineShape
    Private ReadOnly container As ShapeContainer
    Private x1Value, y1Value, x2Value, y2Value As Integer
    Private visibleValue As Boolean = True

    Public Event Click As EventHandler

    Public Sub New(container As ShapeContainer)
        Me.container = container
        container.Shapes.Add(Me)
    End Sub

    Public Property X1 As Integer
        Get
            Return x1Value
        End Get
        Set(value As Integer)
            x1Value = value
            container.Redraw()
        End Set
    End Property

    Public Property Y1 As Integer
        Get
            Return y1Value
        End Get
        Set(value As Integer)
            y1Value = value
            container.Redraw()
        End Set
    End Property

    Public Property X2 As Integer
        Get
            Return x2Value
        End Get
        Set(value As Integer)
            x2Value = value
            container.Redraw()
        End Set
    End Property

    Public Property Y2 As Integer
        Get
            Return y2Value
        End Get
        Set(value As Integer)
            y2Value = value
            container.Redraw()
        End Set
    End Property

    Public Property Visible As Boolean
        Get
            Return visibleValue
        End Get
        Set(value As Boolean)
            visibleValue = value
            container.Redraw()
        End Set
    End Property

    Friend Sub OnClick()
        RaiseEvent Click(Me, EventArgs.Empty)
    End Sub
End Class
