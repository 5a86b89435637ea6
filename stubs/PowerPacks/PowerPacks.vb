' Stand-in for Microsoft.VisualBasic.PowerPacks (the Visual Basic Power Packs shapes library):
' ShapeContainer and RectangleShape, as the forms' designer code builds them to draw a frame.
Imports System.Collections.ObjectModel

Namespace Global.Microsoft.VisualBasic.PowerPacks

    ' A transparent control filling the form behind its other controls; it paints its shapes.
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New ShapeCollection(Me)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.Transparent
            Dock = DockStyle.Fill
        End Sub

        ' Mono's windows of a form's controls don't keep the controls' order once the form is shown, which can leave this
        ' full-form window above siblings (they were neither drawn nor clickable): once shown it goes under them all, as
        ' its place last in its parent's controls puts it on .NET.
        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible AndAlso IsHandleCreated Then Type.GetType("System.Windows.Forms.XplatUI, System.Windows.Forms").GetMethod("SetZOrder", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Static).Invoke(Nothing, {Handle, IntPtr.Zero, False, True})
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            For Each s In Shapes
                s.Draw(e.Graphics)
            Next
            MyBase.OnPaint(e)
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits Collection(Of Shape)

        Private ReadOnly owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            Me.owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = owner
            owner.Invalidate()
        End Sub
    End Class

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property Parent As ShapeContainer

        Protected Friend MustOverride Sub Draw(g As Graphics)

        Protected Sub Repaint()
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub
    End Class

    ' Draws the border of its rectangle, BorderWidth pixels thick, inside its bounds.
    Public Class RectangleShape
        Inherits Shape

        Private box As Rectangle
        Private border As Color = SystemColors.WindowText
        Private thickness As Integer = 1

        Public Property BackColor As Color

        Public Property BorderColor As Color
            Get
                Return border
            End Get
            Set(value As Color)
                border = value
                Repaint()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return thickness
            End Get
            Set(value As Integer)
                thickness = value
                Repaint()
            End Set
        End Property

        Public Property Location As Point
            Get
                Return box.Location
            End Get
            Set(value As Point)
                SetBox(New Rectangle(value, box.Size))
            End Set
        End Property

        Public Property Size As Size
            Get
                Return box.Size
            End Get
            Set(value As Size)
                SetBox(New Rectangle(box.Location, value))
            End Set
        End Property

        Public Property Left As Integer
            Get
                Return box.X
            End Get
            Set(value As Integer)
                SetBox(New Rectangle(value, box.Y, box.Width, box.Height))
            End Set
        End Property

        Public Property Top As Integer
            Get
                Return box.Y
            End Get
            Set(value As Integer)
                SetBox(New Rectangle(box.X, value, box.Width, box.Height))
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return box.Width
            End Get
            Set(value As Integer)
                SetBox(New Rectangle(box.X, box.Y, value, box.Height))
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return box.Height
            End Get
            Set(value As Integer)
                SetBox(New Rectangle(box.X, box.Y, box.Width, value))
            End Set
        End Property

        Private Sub SetBox(r As Rectangle)
            box = r
            Repaint()
        End Sub

        Protected Friend Overrides Sub Draw(g As Graphics)
            Dim w = Math.Min(thickness, Math.Min(box.Width, box.Height))
            Using b As New SolidBrush(border)
                g.FillRectangle(b, box.X, box.Y, box.Width, w)
                g.FillRectangle(b, box.X, box.Bottom - w, box.Width, w)
                g.FillRectangle(b, box.X, box.Y, w, box.Height)
                g.FillRectangle(b, box.Right - w, box.Y, w, box.Height)
            End Using
        End Sub
    End Class

End Namespace
