' Stand-in for the DevExpress XtraGrid controls (DevExpress.XtraGrid and the namespaces its views use), as
' TouchForm's designer code builds them: GridControl draws the rows of its DataSource as the tiles of its
' main TileView, and a click on a tile moves the data source to that row.
Imports System.ComponentModel
Imports System.IO

Namespace Global.DevExpress.XtraGrid

    Public Class GridControl
        Inherits ScrollableControl
        Implements ISupportInitialize

        Private source As Object

        Public ReadOnly Property ViewCollection As New List(Of Views.Base.BaseView)

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
            AutoScroll = True
        End Sub

        Public Property DataSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                Hook(False)
                source = value
                Hook(True)
                OnListChanged(Me, Nothing)
            End Set
        End Property

        Public Property MainView As Views.Base.BaseView

        Private Sub Hook(add As Boolean)
            Dim list = TryCast(Rows(), IBindingList)
            Dim bs = TryCast(source, BindingSource)
            If add Then
                If list IsNot Nothing Then AddHandler list.ListChanged, AddressOf OnListChanged
                If bs IsNot Nothing Then AddHandler bs.PositionChanged, AddressOf OnPositionChanged
            Else
                If list IsNot Nothing Then RemoveHandler list.ListChanged, AddressOf OnListChanged
                If bs IsNot Nothing Then RemoveHandler bs.PositionChanged, AddressOf OnPositionChanged
            End If
        End Sub

        Private Function Rows() As IList
            Return If(source Is Nothing, Nothing, TryCast(ListBindingHelper.GetList(source), IList))
        End Function

        ''' <summary>
        ''' Tiles are always placed in rows of ColumnCount, left to right, and the control scrolls
        ''' only vertically. Orientation, RowCount, ScrollMode and VerticalContentAlignment are kept
        ''' but never read, whereas the DevExpress TileView lays out and scrolls its tiles by its
        ''' Orientation.
        ''' </summary>
        Private Function TileBounds(o As Views.Tile.TileViewOptionsTiles, index As Integer) As Rectangle
            Dim n = Math.Max(1, o.ColumnCount)
            Return New Rectangle(o.Padding.Left + (index Mod n) * (o.ItemSize.Width + o.IndentBetweenItems) + AutoScrollPosition.X,
                                 o.Padding.Top + (index \ n) * (o.ItemSize.Height + o.IndentBetweenItems) + AutoScrollPosition.Y,
                                 o.ItemSize.Width, o.ItemSize.Height)
        End Function

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            Dim list = Rows()
            Dim tiles = TryCast(MainView, Views.Tile.TileView)
            If list Is Nothing OrElse tiles Is Nothing OrElse list.Count = 0 Then
                AutoScrollMinSize = Size.Empty
            Else
                Dim o = tiles.OptionsTiles
                Dim n = Math.Max(1, o.ColumnCount)
                AutoScrollMinSize = New Size(o.Padding.Horizontal + n * (o.ItemSize.Width + o.IndentBetweenItems) - o.IndentBetweenItems,
                                             o.Padding.Vertical + ((list.Count + n - 1) \ n) * (o.ItemSize.Height + o.IndentBetweenItems) - o.IndentBetweenItems)
            End If
            Invalidate()
        End Sub

        Private Sub OnPositionChanged(sender As Object, e As EventArgs)
            Invalidate()
        End Sub

        Protected Overrides Sub OnScroll(se As ScrollEventArgs)
            MyBase.OnScroll(se)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim list = Rows()
            Dim tiles = TryCast(MainView, Views.Tile.TileView)
            ' Only a TileView main view is drawn, so with a GridView or LayoutView the control
            ' stays blank. DevExpress draws those views as a grid and as cards.
            If list Is Nothing OrElse tiles Is Nothing Then Return
            Dim fields = ListBindingHelper.GetListItemProperties(source)
            Dim bs = TryCast(source, BindingSource)
            Dim pad = tiles.OptionsTiles.ItemPadding
            For i = 0 To list.Count - 1
                Dim r = TileBounds(tiles.OptionsTiles, i)
                If Not r.IntersectsWith(e.ClipRectangle) Then Continue For
                ' Every tile is filled Teal and its content is drawn in white (see
                ' TileViewItemElement.Draw), whatever the view's appearance settings are.
                ' DevExpress takes these colours from those settings.
                e.Graphics.FillRectangle(Brushes.Teal, r)
                If bs IsNot Nothing AndAlso bs.Position = i Then
                    Using p As New Pen(tiles.FocusBorderColor, 3)
                        e.Graphics.DrawRectangle(p, r.X + 1, r.Y + 1, r.Width - 3, r.Height - 3)
                    End Using
                End If
                r = New Rectangle(r.X + pad.Left, r.Y + pad.Top, r.Width - pad.Horizontal, r.Height - pad.Vertical)
                For Each el In tiles.TileTemplate
                    Dim field = If(el.Column Is Nothing, Nothing, fields.Find(el.Column.FieldName, True))
                    el.Draw(e.Graphics, Font, r, If(field Is Nothing, el.Text, field.GetValue(list(i))))
                Next
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Dim list = Rows()
            Dim tiles = TryCast(MainView, Views.Tile.TileView)
            Dim bs = TryCast(source, BindingSource)
            ' A click selects a row only when DataSource is a BindingSource. DevExpress moves the
            ' focused row to the clicked tile for other bound lists too.
            If list IsNot Nothing AndAlso tiles IsNot Nothing AndAlso bs IsNot Nothing Then
                For i = 0 To list.Count - 1
                    If TileBounds(tiles.OptionsTiles, i).Contains(e.Location) Then bs.Position = i
                Next
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Hook(False)
            MyBase.Dispose(disposing)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            OnListChanged(Me, Nothing)
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Columns

    Public Class GridColumn
        Public Property FieldName As String
        Public Property Name As String
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer
    End Class

    Public Class TileViewColumn
        Inherits GridColumn
    End Class

    Public Class LayoutViewColumn
        Inherits GridColumn
        Public Property LayoutViewField As Views.Layout.LayoutViewField
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Views.Base

    Public MustInherit Class BaseView
        Implements ISupportInitialize

        Public Property GridControl As Global.DevExpress.XtraGrid.GridControl
        Public Property Name As String
        Public ReadOnly Property Columns As New List(Of Global.DevExpress.XtraGrid.Columns.GridColumn)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Views.Grid

    Public Class GridView
        Inherits Base.BaseView
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Views.Tile

    Public Class TileView
        Inherits Base.BaseView

        Public Property FocusBorderColor As Color
        Public ReadOnly Property OptionsTiles As New TileViewOptionsTiles()
        Public ReadOnly Property TileTemplate As New List(Of TileViewItemElement)
    End Class

    Public Class TileViewOptionsTiles
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property IndentBetweenGroups As Integer
        Public Property IndentBetweenItems As Integer
        Public Property ItemPadding As Padding
        Public Property ItemSize As Size
        Public Property Orientation As Orientation
        Public Property Padding As Padding
        Public Property ScrollMode As XtraEditors.TileControlScrollMode
        Public Property VerticalContentAlignment As Utils.VertAlignment
    End Class

    ' One part of a tile: its column's value (text, or a picture stored as bytes) placed by its alignment.
    Public Class TileViewItemElement
        Public Property Column As Global.DevExpress.XtraGrid.Columns.GridColumn
        Public Property Text As String
        Public Property TextAlignment As XtraEditors.TileItemContentAlignment
        Public Property ImageAlignment As XtraEditors.TileItemContentAlignment
        Public Property ImageScaleMode As XtraEditors.TileItemImageScaleMode
        Public Property ImageSize As Size

        Friend Sub Draw(g As Graphics, font As Font, r As Rectangle, value As Object)
            If TypeOf value Is Byte() Then
                Dim img As Image
                Try
                    img = Image.FromStream(New MemoryStream(CType(value, Byte())))
                Catch ex As ArgumentException
                    Return
                End Try
                Using img
                    g.DrawImage(img, Place(r, If(ImageSize.IsEmpty, img.Size, ImageSize), ImageAlignment))
                End Using
            ElseIf Not IsDBNull(value) AndAlso value IsNot Nothing Then
                Dim s = value.ToString()
                g.DrawString(s, font, Brushes.White, Place(r, Size.Ceiling(g.MeasureString(s, font, r.Width)), TextAlignment))
            End If
        End Sub

        ' The alignment's value is row * 3 + column of a 3 x 3 grid over the tile.
        Private Shared Function Place(r As Rectangle, s As Size, a As XtraEditors.TileItemContentAlignment) As Rectangle
            Return New Rectangle(r.X + (r.Width - s.Width) * (a Mod 3) \ 2, r.Y + (r.Height - s.Height) * (a \ 3) \ 2, s.Width, s.Height)
        End Function
    End Class

End Namespace

Namespace Global.DevExpress.XtraGrid.Views.Layout

    Public Class LayoutView
        Inherits Base.BaseView
        Public Property TemplateCard As LayoutViewCard
    End Class

    Public Class LayoutViewCard
        Implements ISupportInitialize

        Public Property HeaderButtonsLocation As Utils.GroupElementLocation
        Public Property Name As String
        Public ReadOnly Property Items As New List(Of XtraLayout.BaseLayoutItem)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LayoutViewField
        Inherits XtraLayout.BaseLayoutItem
        Implements ISupportInitialize

        Public Property EditorPreferredWidth As Integer
        Public Property TextSize As Size
        Public Property StartNewLine As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraLayout

    Public MustInherit Class BaseLayoutItem
        Public Property Location As Point
        Public Property Name As String
        Public Property Size As Size
    End Class

End Namespace

Namespace Global.DevExpress.XtraEditors

    Public Enum TileControlScrollMode
        ScrollBar
    End Enum

    Public Enum TileItemContentAlignment
        TopLeft = 0
        MiddleRight = 5
        BottomLeft = 6
    End Enum

    Public Enum TileItemImageScaleMode
        Stretch
    End Enum

End Namespace

Namespace Global.DevExpress.Utils

    Public Enum VertAlignment
        Top
    End Enum

    Public Enum GroupElementLocation
        AfterText
    End Enum

End Namespace
