' Stands in for what the DataGridView of Windows Forms on .NET does with its bound list and Mono's doesn't: a row that
' the program removes (Rows.RemoveAt) leaves the list too, and a move of the list's position to a row that the grid
' hasn't got yet (a list that fills or adds a row tells of the move first) waits for that row instead of landing on the
' grid's new-row placeholder, which Mono takes for a row the user began (it adds one to the list) or throws. A grid too
' small to show a whole row (a hidden helper grid) moves its current cell without failing. A list that a filter
' shortens below its position is moved back into it before its bound controls are shown the row at that position.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Reflection

Namespace Global.RetailPlus
    Public NotInheritable Class GridFix

        Private Shared ReadOnly watched As New ConditionalWeakTable(Of DataGridView, GridFix)
        Private Shared ReadOnly flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Private Shared ReadOnly dataManager As PropertyInfo = GetType(DataGridView).GetProperty("DataManager", flags)
        Private Shared ReadOnly onListChanged As MethodInfo = GetType(DataGridView).GetMethod("OnListChanged", flags)
        Private Shared ReadOnly onPosition As MethodInfo = GetType(DataGridView).GetMethod("OnListPositionChanged", flags)
        Private Shared ReadOnly newRow As FieldInfo = GetType(DataGridView).GetField("editing_row", flags)
        Private Shared ReadOnly firstShown As FieldInfo = GetType(DataGridView).GetField("first_row_index", flags)
        Private Shared ReadOnly currentAddress As FieldInfo = GetType(DataGridView).GetField("currentCellAddress", flags)
        Private Shared ReadOnly context As FieldInfo = GetType(Control).GetField("binding_context", flags)
        Private Shared ReadOnly positionHandlers As FieldInfo = GetType(BindingManagerBase).GetField("onPositionChangedHandler", flags)
        Private Shared ReadOnly listHandlers As FieldInfo = GetType(CurrencyManager).GetField("ListChanged", flags)
        Private Shared ReadOnly listPosition As FieldInfo = GetType(CurrencyManager).GetField("listposition", flags)
        Private Shared ReadOnly hearsList As MethodInfo = GetType(BindingSource).GetMethod("IBindingListChangedHandler", flags)
        Private Shared ReadOnly lists As New ConditionalWeakTable(Of Object, Object)
        Private ReadOnly grid As DataGridView, moves As EventHandler, changes As ListChangedEventHandler
        Private pending, removing As Boolean, heardFrom As CurrencyManager

        ' The grids of a form are looked at when a bound control joins it (BindingFix hands on every binding added), and
        ' those of a form or container that joins one of them (an MDI child, controls that a form makes again) when it joins.
        Friend Shared Sub BindingAdded(sender As Object, e As CollectionChangeEventArgs)
            Dim b = TryCast(e.Element, Binding)
            If b Is Nothing Then Return
            WatchLists(TryCast(b.DataSource, BindingSource))
            RemoveHandler b.Control.BindingContextChanged, AddressOf JoinedForm
            AddHandler b.Control.BindingContextChanged, AddressOf JoinedForm
        End Sub

        ' Every BindingSource of the form (its designer's container) hears of its list's changes after Ahead.
        Private Shared Sub WatchLists(bs As BindingSource)
            If bs Is Nothing Then Return
            Dim all As IEnumerable(Of BindingSource) = {bs}
            If bs.Site IsNot Nothing Then all = bs.Site.Container.Components.OfType(Of BindingSource)()
            For Each x In all
                Dim source = x, o As Object = Nothing
                If lists.TryGetValue(source, o) Then Continue For
                lists.Add(source, Nothing)
                AddHandler source.ListChanged, Sub() Ahead(source)
                Ahead(source)
            Next
        End Sub

        ' On a Reset Mono's CurrencyManager shows its bound controls the row at its position before it moves the
        ' position into the list, which fails when the list got shorter (IndexOutOfRange): it is moved in first.
        Private Shared Sub Ahead(bs As BindingSource)
            Dim list = TryCast(bs.List, IBindingList), o As Object = Nothing
            If list Is Nothing OrElse lists.TryGetValue(list, o) Then Return
            lists.Add(list, Nothing)
            Dim heard = CType([Delegate].CreateDelegate(GetType(ListChangedEventHandler), bs, hearsList), ListChangedEventHandler)
            RemoveHandler list.ListChanged, heard
            AddHandler list.ListChanged, Sub(s, e)
                                             Dim cm = bs.CurrencyManager
                                             If e.ListChangedType = ListChangedType.Reset AndAlso CInt(listPosition.GetValue(cm)) >= list.Count Then listPosition.SetValue(cm, list.Count - 1)
                                         End Sub
            AddHandler list.ListChanged, heard
        End Sub

        Private Sub New(g As DataGridView)
            grid = g
            moves = CType([Delegate].CreateDelegate(GetType(EventHandler), g, onPosition), EventHandler)
            changes = CType([Delegate].CreateDelegate(GetType(ListChangedEventHandler), g, onListChanged), ListChangedEventHandler)
        End Sub

        Private Shared Sub Find(c As Control)
            If TypeOf c Is Form OrElse TypeOf c Is MdiClient Then
                RemoveHandler c.ControlAdded, AddressOf Joined
                AddHandler c.ControlAdded, AddressOf Joined
            End If
            Dim g = TryCast(c, DataGridView), x As GridFix = Nothing
            If g IsNot Nothing AndAlso Not watched.TryGetValue(g, x) Then
                x = New GridFix(g)
                watched.Add(g, x)
                CellFix.Watch(g)
                AddHandler g.DataBindingComplete, AddressOf x.Bound
                AddHandler g.Rows.CollectionChanged, AddressOf x.Removed
                AddHandler g.Scroll, Sub() x.Shown()
                x.Bound(g, Nothing)
                WatchLists(TryCast(g.DataSource, BindingSource))
            End If
            For Each child As Control In c.Controls
                Find(child)
            Next
        End Sub

        Private Shared Sub Joined(sender As Object, e As ControlEventArgs)
            Find(e.Control)
        End Sub

        ' A bound control joins its form (gets its BindingContext) before the form loads.
        Private Shared Sub JoinedForm(sender As Object, e As EventArgs)
            Dim f = CType(sender, Control).FindForm()
            If f IsNot Nothing Then Find(f)
        End Sub

        ' (Mono's BindingContext getter keeps its parent's context without telling the controls below: a grid that has
        ' none yet isn't asked.)
        Private Function List() As CurrencyManager
            If context.GetValue(grid) Is Nothing Then Return Nothing
            Return CType(dataManager.GetValue(grid), CurrencyManager)
        End Function

        Private Function Rows() As Integer
            Return grid.Rows.Count - If(grid.NewRowIndex >= 0, 1, 0)
        End Function

        ' The grid hears of its list's changes and moves through these, in the place of its own handlers (the list's
        ' other listeners keep their order).
        Private Sub Bound(sender As Object, e As DataGridViewBindingCompleteEventArgs)
            Dim cm = List()
            If cm Is Nothing Then Return
            heardFrom = cm
            Replace(cm, positionHandlers, moves, New EventHandler(AddressOf Moved))
            Replace(cm, listHandlers, changes, New ListChangedEventHandler(AddressOf Changed))
        End Sub

        Private Shared Sub Replace(cm As CurrencyManager, handlers As FieldInfo, own As [Delegate], mine As [Delegate])
            Dim all = CType(handlers.GetValue(cm), [Delegate])
            If all Is Nothing OrElse Not all.GetInvocationList().Contains(own) Then Return
            handlers.SetValue(cm, [Delegate].Combine(all.GetInvocationList().Where(Function(d) Not d.Equals(mine)).Select(Function(d) If(d.Equals(own), mine, d)).ToArray()))
        End Sub

        ' Mono scrolls a move to a middle row from the row before the first one shown, which a grid that shows no row
        ' has only when that first one isn't the top row; where it can't be so (a list that fills the grid again), the
        ' scroll's failure is let go, as the move itself is done.
        Private Sub Shown(Optional hear As Action = Nothing)
            If grid.Rows.Count > 1 AndAlso grid.DisplayedRowCount(False) = 0 AndAlso CInt(firstShown.GetValue(grid)) = 0 Then firstShown.SetValue(grid, 1)
            Try
                If hear IsNot Nothing Then hear()
            Catch ex As ArgumentOutOfRangeException When grid.DisplayedRowCount(False) = 0
            End Try
        End Sub

        Private Sub Moved(sender As Object, e As EventArgs)
            If sender IsNot heardFrom Then Return
            pending = CType(sender, CurrencyManager).Position >= Rows()
            If Not pending Then Shown(Sub() moves(sender, e))
        End Sub

        ' Mono's DataView tells once more of a row that AddNew added when it commits it (.NET's doesn't): the grid, which
        ' has the row already, isn't told again. A current row that leaves the list hands the current cell to the row
        ' after it, and where that is the new row, Mono takes it for a row the user began (it adds one to the list): as
        ' on .NET, the row before it takes the current cell then. A row that leaves above the current one moves the
        ' current cell's address up with its row, as on .NET (Mono keeps the old one, and Enter or Tab then fails).
        Private Sub Changed(sender As Object, e As ListChangedEventArgs)
            If sender IsNot heardFrom OrElse removing Then Return
            Dim c = grid.CurrentCell
            If e.ListChangedType = ListChangedType.ItemDeleted AndAlso c IsNot Nothing AndAlso c.RowIndex = e.NewIndex AndAlso e.NewIndex > 0 AndAlso grid.NewRowIndex = e.NewIndex + 1 Then Shown(Sub() grid.CurrentCell = grid(c.ColumnIndex, e.NewIndex - 1))
            If e.ListChangedType <> ListChangedType.ItemAdded OrElse Rows() < heardFrom.Count Then Shown(Sub() changes(sender, e))
            c = grid.CurrentCell
            If e.ListChangedType = ListChangedType.ItemDeleted AndAlso c IsNot Nothing AndAlso grid.CurrentCellAddress.Y <> c.RowIndex Then currentAddress.SetValue(grid, New Point(c.ColumnIndex, c.RowIndex))
            If pending Then Moved(sender, e)
        End Sub

        ' A row that the program removes, not the list nor the grid's new row, leaves the list too (without the grid
        ' hearing of it again).
        Private Sub Removed(sender As Object, e As CollectionChangeEventArgs)
            Shown()
            Dim cm = List()
            If e.Action <> CollectionChangeAction.Remove OrElse cm Is Nothing OrElse Rows() >= cm.Count OrElse e.Element Is newRow.GetValue(grid) Then Return
            removing = True
            cm.RemoveAt(CType(e.Element, DataGridViewRow).Index)
            removing = False
        End Sub
    End Class
End Namespace
