' Stands in for what Windows Forms on .NET does with data bindings and Mono's doesn't: a value set in a bound
' control (by code or by the user) reaches its row before EndEdit, in the edit that .NET begins on the current row,
' a binding writes at validation only a value that hasn't reached its row, BindingSource.AddNew makes the new row
' current, a NULL that a control can't show (a date in a DateTimePicker) leaves that control as it is and the other
' bindings filled, controls that a shown form adds (InitializeComponent again) bind like the first ones, a control in
' a hidden container binds too, a DropDownList ComboBox's choice reaches its row, a list that becomes empty
' empties its controls (a list control leaves its list where it is), a list control shows its list's current row
' after the rows come, AddNew doesn't show again the row that it leaves, a window's Close that a modal window kept
' back is done, and a closing window validates only its focused control.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices

Namespace Global.RetailPlus
    Public NotInheritable Class BindingFix
        Inherits TypeDescriptionProvider

        Private Shared ReadOnly seen As New ConditionalWeakTable(Of Object, Object)

        ' Mono's Binding reads its control's properties through TypeDescriptor when it is added, so the provider
        ' sees every bound control and listens to its DataBindings. The open forms are looked at when a binding is
        ' added (a form that rebuilds itself adds its bindings before its controls) and when the program is idle.
        Public Shared Sub Install()
            Static done As Boolean
            If done Then Return
            done = True
            TypeDescriptor.AddProvider(New BindingFix(TypeDescriptor.GetProvider(GetType(Control))), GetType(Control))
            AddHandler Application.Idle, AddressOf FindForms
            AddHandler closer.Tick, AddressOf CloseDropped
            closer.Start()
        End Sub

        Private Sub New(parent As TypeDescriptionProvider)
            MyBase.New(parent)
        End Sub

        Public Overrides Function GetTypeDescriptor(objectType As Type, instance As Object) As ICustomTypeDescriptor
            Dim c = TryCast(instance, Control)
            If c IsNot Nothing Then
                RemoveHandler c.DataBindings.CollectionChanged, AddressOf GridFix.BindingAdded
                AddHandler c.DataBindings.CollectionChanged, AddressOf GridFix.BindingAdded
                RemoveHandler c.DataBindings.CollectionChanged, AddressOf Added
                AddHandler c.DataBindings.CollectionChanged, AddressOf Added
            End If
            Return MyBase.GetTypeDescriptor(objectType, instance)
        End Function

        ' Mono's Binding constructor drops formattingEnabled (every designer binding passes True), without which a
        ' value the control can't take throws out of the push. The binding pulls its control's value into the row
        ' when the control changes it (a property without a change event, such as PictureBox.Image, is looked at
        ' when the control is invalidated), except while it pushes the row's value in (Format to BindingComplete).
        Private Shared Sub Added(sender As Object, e As CollectionChangeEventArgs)
            Dim b = TryCast(e.Element, Binding)
            If e.Action <> CollectionChangeAction.Add OrElse b Is Nothing Then Return
            Dim c = b.Control, prop = TypeDescriptor.GetProperties(c).Find(b.PropertyName, False)
            Dim pushing As Boolean, pushed As Object = Nothing, row As DataRowView = Nothing
            b.FormattingEnabled = True
            ' Mono's AddNew ends the current row's edit and shows that row again before the new one, which .NET doesn't:
            ' a control that changed there would run its handlers on the row being left. That push leaves the control as it is.
            AddHandler b.Format, Sub(s, a)
                                     pushing = True
                                     If row IsNot Nothing AndAlso row Is b.BindingManagerBase.Current AndAlso Not Equals(a.Value, prop.GetValue(c)) AndAlso
                                        New StackTrace().GetFrames().Any(Function(f) f.GetMethod()?.Name = "AddNew") Then a.Value = prop.GetValue(c)
                                 End Sub
            AddHandler b.BindingComplete, Sub(s, a)
                                              If a.BindingCompleteContext <> BindingCompleteContext.ControlUpdate Then
                                                  If a.BindingCompleteState <> BindingCompleteState.Success Then pushed = Nothing
                                                  Return
                                              End If
                                              pushing = False
                                              pushed = prop.GetValue(c)
                                              row = TryCast(b.BindingManagerBase.Current, DataRowView)
                                              Dim m = TryCast(b.BindingManagerBase, CurrencyManager)
                                              If m Is Nothing OrElse Not IsNew(m) Then Return
                                              AddHandler m.CurrentChanged, Sub() BeginEdit(m)
                                              BeginEdit(m)
                                          End Sub
            Dim pull = Sub()
                           Dim value = prop.GetValue(c)
                           If pushing OrElse Equals(value, pushed) OrElse b.DataSourceUpdateMode = DataSourceUpdateMode.Never Then Return
                           pushed = value
                           ' A control without a handle (in a hidden container) binds all the same.
                           If Not c.IsHandleCreated Then GetType(Binding).GetField("is_binding", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(b, True)
                           b.WriteValue()
                       End Sub
            Dim changed = TypeDescriptor.GetEvents(c).Find(b.PropertyName & "Changed", False)
            If changed IsNot Nothing Then changed.AddEventHandler(c, New EventHandler(Sub() pull())) Else AddHandler c.Invalidated, Sub() pull()
            ' A DropDownList ComboBox changes its Text without telling.
            If TypeOf c Is ComboBox Then AddHandler CType(c, ComboBox).SelectedIndexChanged, Sub() pull()
            ' Mono's binding writes its control's value at each validation, changed or not, and cancels the validation when it
            ' can't parse it (the blank of an empty number), which holds the focus and the Close of a window (Mono validates
            ' every control of a window that closes). .NET's writes a changed value only: one that didn't reach the row.
            RemoveHandler c.Validating, CType([Delegate].CreateDelegate(GetType(CancelEventHandler), b, "ControlValidatingHandler"), CancelEventHandler)
            AddHandler c.Validating, Sub(s, a)
                                         If b.DataSourceUpdateMode = DataSourceUpdateMode.Never OrElse Equals(prop.GetValue(c), pushed) Then Return
                                         pull()
                                         a.Cancel = Not Equals(prop.GetValue(c), pushed)
                                     End Sub
            ' A list that becomes empty empties its controls (what can't be empty, a date, stays). Mono's list control moves its
            ' own list to the first row when it shows none, which .NET's doesn't: a choice in another control of that list stays.
            Dim emptied = Sub()
                              If b.BindingManagerBase Is Nothing OrElse b.BindingManagerBase.Count > 0 OrElse b.ControlUpdateMode = ControlUpdateMode.Never Then Return
                              Dim manager = GetType(ListControl).GetField("data_manager", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                              Dim held = If(TypeOf c Is ListControl, manager.GetValue(c), Nothing)
                              pushing = True
                              If held IsNot Nothing Then manager.SetValue(c, Nothing)
                              prop.SetValue(c, Nothing)
                              If held IsNot Nothing Then manager.SetValue(c, held)
                              pushing = False
                              pushed = prop.GetValue(c)
                          End Sub
            Dim list = TryCast(b.DataSource, IBindingList)
            If list IsNot Nothing AndAlso Not prop.PropertyType.IsValueType Then AddHandler list.ListChanged, Sub() emptied()
            FindForms()
            WatchAll(TryCast(b.DataSource, BindingSource))
        End Sub

        ' Mono drops the Close of a form that a modal window disables (.NET closes it): an MDI child whose Close was
        ' dropped is closed again once it is enabled and no modal window is active.
        Private Shared ReadOnly closer As New Timer With {.Interval = 100}
        Private Shared Sub CloseDropped(sender As Object, e As EventArgs)
            Dim active = Form.ActiveForm
            If active IsNot Nothing AndAlso active.Modal Then Return
            Dim closed = GetType(Form).GetField("closed", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.IsMdiChild AndAlso x.Enabled AndAlso CBool(closed.GetValue(x))).ToArray()
                f.Close()
            Next
        End Sub

        ' Mono validates every control of a form that closes and keeps the form open when one fails (a bound box whose
        ' empty text is no number, never entered), where .NET validates only the control that has the focus.
        Private Shared Sub CloseValidated(sender As Object, e As CancelEventArgs)
            If Not e.Cancel Then Return
            e.Cancel = FocusedInvalid(CType(sender, Form), Nothing)
        End Sub

        ' .NET's Button.PerformClick validates the form's focused control before the click, as a real click does when
        ' it takes the focus; Mono's doesn't (nor does its Validate), so a grid's row was still in edit when the click's
        ' handler saved its table. A button's click handlers hear first that the focused control is validated.
        Private Shared ReadOnly clickEvent As Object = GetType(Control).GetField("ClickEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Private Shared Sub WatchButtons(c As Control)
            If TypeOf c Is Button AndAlso IsNew(c) Then
                Dim events = CType(GetType(Component).GetProperty("Events", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(c), EventHandlerList)
                Dim theirs = events(clickEvent)
                events.RemoveHandler(clickEvent, theirs)
                events.AddHandler(clickEvent, New EventHandler(Sub(s, a) If CType(s, Control).CausesValidation AndAlso CType(s, Control).FindForm() IsNot Nothing Then FocusedInvalid(CType(s, Control).FindForm(), s)))
                events.AddHandler(clickEvent, theirs)
            End If
            For Each child As Control In c.Controls
                WatchButtons(child)
            Next
        End Sub

        ' A form's focused control (not the form, nor the clicked button) is validated; True where it fails.
        Private Shared Function FocusedInvalid(f As Form, clicked As Object) As Boolean
            Dim c As Control = f, focused As New CancelEventArgs
            Do While TypeOf c Is ContainerControl AndAlso CType(c, ContainerControl).ActiveControl IsNot Nothing
                c = CType(c, ContainerControl).ActiveControl
            Loop
            If c IsNot f AndAlso c IsNot clicked AndAlso c.CausesValidation Then GetType(Control).GetMethod("FireValidating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {focused})
            Return focused.Cancel
        End Function

        ' .NET's CurrencyManager begins an edit of its current row each time it changes (Mono's only of its first), so that a
        ' value written into the row waits in that edit, out of the row's filter, sort and other controls, until it ends.
        Private Shared Sub BeginEdit(m As CurrencyManager)
            If m.Position >= 0 AndAlso m.Position < m.Count Then TryCast(m.Current, IEditableObject)?.BeginEdit()
        End Sub

        Private Shared Sub FindForms()
            Array.ForEach(Application.OpenForms.Cast(Of Form)().ToArray(), AddressOf Found)
        End Sub

        Private Shared Sub Found(f As Form)
            If Not IsNew(f) Then Return
            WatchGrids(f)
            WatchLists(f)
            PrintFix.Watch(f)
            AddHandler f.ControlAdded, AddressOf ControlAdded
            AddHandler f.Closing, AddressOf CloseValidated
            WatchButtons(f)
            AddHandler f.Load, Sub() WatchButtons(f)
            ' Mono hands an MDI child its main window's BindingContext without telling its controls, so its list boxes
            ' and grids would stay empty: the child re-inherits it when it joins the main window.
            If f.IsMdiContainer Then AddHandler f.Controls.OfType(Of MdiClient)().First().ControlAdded, AddressOf ControlAdded
        End Sub

        ' A control added to a shown form gets its handle before its BindingContext, and a grid's handle takes its
        ' parents' BindingContext without raising BindingContextChanged, so nothing below them would bind: every
        ' control of the added one re-inherits its BindingContext, which binds it.
        Private Shared Sub ControlAdded(sender As Object, e As ControlEventArgs)
            If Not CType(sender, Control).Created Then Return
            Rebind(e.Control)
            WatchGrids(e.Control)
            WatchLists(e.Control)
            WatchButtons(e.Control)
            PrintFix.Watch(e.Control)
        End Sub

        Private Shared Sub Rebind(c As Control)
            Dim grid = TryCast(c, DataGridView)
            Dim source = If(grid Is Nothing, Nothing, TryCast(grid.DataSource, ISupportInitializeNotification))
            ' A grid bound while its BindingSource is still in InitializeComponent finds no data for its columns.
            If source IsNot Nothing AndAlso Not source.IsInitialized Then
                AddHandler source.Initialized, Sub() Rebind(grid)
            ElseIf c.BindingContext IsNot Nothing Then
                c.BindingContext = Nothing
            End If
            For Each child As Control In c.Controls
                Rebind(child)
            Next
        End Sub

        Private Shared Sub WatchGrids(parent As Control)
            For Each c As Control In parent.Controls
                If TypeOf c Is DataGridView Then WatchAll(TryCast(CType(c, DataGridView).DataSource, BindingSource)) : ListMoves(CType(c, DataGridView))
                WatchGrids(c)
            Next
        End Sub

        ' A grid that hears of a move of its list's position before it has the list's new rows (a filter that fills an
        ' empty list, AddNew) puts its current cell on its new row, which Mono takes for a row the user began: it adds one
        ' to the list. Such a move is made while the grid is told that it binds; the user's mouse and keys undo that.
        Private Shared Sub ListMoves(g As DataGridView)
            Dim bs = TryCast(g.DataSource, BindingSource)
            If bs Is Nothing OrElse Not IsNew(g) Then Return
            Dim binding = GetType(DataGridView).GetField("is_binding", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            AddHandler bs.PositionChanged, Sub() binding.SetValue(g, g.NewRowIndex >= 0 AndAlso bs.Position >= g.NewRowIndex)
            AddHandler g.MouseDown, Sub() binding.SetValue(g, False)
            AddHandler g.KeyDown, Sub() binding.SetValue(g, False)
        End Sub

        ' Mono's list control selects its list's current row only when the list has one row, so one bound while its list
        ' is empty shows no row after the rows come: after every change of its list the current row is selected.
        Private Shared Sub WatchLists(c As Control)
            Dim lc = TryCast(c, ListControl), cm As CurrencyManager = Nothing
            If lc IsNot Nothing AndAlso IsNew(lc) Then
                Dim choose As ListChangedEventHandler = Sub()
                                                            If lc.SelectedIndex = -1 AndAlso cm.Position >= 0 Then lc.SelectedIndex = cm.Position
                                                        End Sub
                Dim connect = Sub()
                                  If cm IsNot Nothing Then RemoveHandler cm.ListChanged, choose
                                  cm = If(lc.DataSource Is Nothing OrElse lc.BindingContext Is Nothing, Nothing, TryCast(lc.BindingContext(lc.DataSource), CurrencyManager))
                                  If cm IsNot Nothing Then AddHandler cm.ListChanged, choose
                              End Sub
                AddHandler lc.DataSourceChanged, Sub() connect()
                AddHandler lc.BindingContextChanged, Sub() connect()
                connect()
            End If
            For Each child As Control In c.Controls
                WatchLists(child)
            Next
        End Sub

        ' Every BindingSource of the form (its designer's container) moves to the row that AddNew adds.
        Private Shared Sub WatchAll(bs As BindingSource)
            If bs Is Nothing Then Return
            Dim all As IEnumerable(Of BindingSource) = {bs}
            If bs.Site IsNot Nothing Then all = bs.Site.Container.Components.OfType(Of BindingSource)()
            For Each x In all
                If Not IsNew(x) Then Continue For
                Dim source = x, adding As Boolean, count As Integer = x.Count
                AddHandler source.AddingNew, Sub() adding = True
                AddHandler source.ListChanged, Sub(s, a)
                                                   ' Mono's DataView tells once more of a row that AddNew added when it
                                                   ' commits it (GridFix keeps that from the grids).
                                                   Dim again = a.ListChangedType = ListChangedType.ItemAdded AndAlso source.Count = count
                                                   count = source.Count
                                                   If again Then Return
                                                   If Not adding OrElse a.ListChangedType <> ListChangedType.ItemAdded Then Return
                                                   adding = False
                                                   ' Into an empty list Mono moves the position before a grid has the row,
                                                   ' so the grid is shown the list again to get its current row.
                                                   If source.Count = 1 Then source.ResetBindings(False) Else source.Position = a.NewIndex
                                               End Sub
            Next
        End Sub

        Private Shared Function IsNew(o As Object) As Boolean
            Dim x As Object = Nothing
            If seen.TryGetValue(o, x) Then Return False
            seen.Add(o, Nothing)
            Return True
        End Function
    End Class
End Namespace
