' Stands in for what the cells of the DataGridView of Windows Forms on .NET do and Mono's don't: a check box column's
' TrueValue and FalseValue are what its boxes show as ticked or not and what a click stores, an empty image (DBNull) shows
' the cell style's null image, and the bound row whose cell the user edits stays in edit (as .NET's CurrencyManager keeps
' its current row) until its list ends the edit or the grid is validated or left, so that a value that takes the row out of a
' filtered list takes it out after the cell's edit, not in its midst.
Imports System.ComponentModel

Namespace Global.RetailPlus
    Public NotInheritable Class CellFix

        ' A grid is mended when GridFix first finds it, before its rows come.
        Friend Shared Sub Watch(g As DataGridView)
            For Each column In g.Columns.OfType(Of DataGridViewCheckBoxColumn)()
                If column.TrueValue IsNot Nothing OrElse column.FalseValue IsNot Nothing Then column.CellTemplate = New CheckCell With {.TrueValue = column.TrueValue, .FalseValue = column.FalseValue}
            Next
            AddHandler g.CellFormatting, AddressOf NullImage
            ' Mono's grid writes an edited cell into a row that isn't in edit at once: a reminder's status that took its row out
            ' of the filtered list took it out of the grid in the midst of EndEdit, whose combo box cell then threw. The
            ' row's edit ends as on .NET with the list's (another row, EndEdit) or when the grid is validated or left.
            Dim edited As IEditableObject = Nothing
            AddHandler g.CellBeginEdit, Sub()
                                            edited = TryCast(g.CurrentRow.DataBoundItem, IEditableObject)
                                            If edited IsNot Nothing Then edited.BeginEdit()
                                        End Sub
            Dim ended = Sub()
                            If edited IsNot Nothing Then edited.EndEdit()
                            edited = Nothing
                        End Sub
            AddHandler g.Leave, Sub() ended()
            AddHandler g.Validating, Sub() ended()
        End Sub

        ' Mono turns an empty value into an image through the image converter, which throws.
        Private Shared Sub NullImage(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.DesiredType Is GetType(Image) AndAlso IsDBNull(e.Value) Then e.Value = TryCast(e.CellStyle.NullValue, Image) : e.FormattingApplied = True
        End Sub

        ' Mono's check box cell knows only Boolean values: it draws and toggles its box from Value read as one (else from
        ' the edited value once that changed) and stores the box as True or False. This one formats TrueValue and
        ' FalseValue as the box's state, gives Mono's cell that state as its edited value, and parses the box back.
        Private Class CheckCell
            Inherits DataGridViewCheckBoxCell

            Private Function State(value As Object) As Object
                If value IsNot Nothing AndAlso (Equals(value, TrueValue) OrElse Equals(value, FalseValue)) Then Return Equals(value, TrueValue)
                Return value
            End Function

            Private Sub Show(checked As Object)
                EditingCellValueChanged = TypeOf checked Is Boolean
                If EditingCellValueChanged Then EditingCellFormattedValue = checked
            End Sub

            Protected Overrides Function GetFormattedValue(value As Object, rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, valueTypeConverter As TypeConverter, formattedValueTypeConverter As TypeConverter, context As DataGridViewDataErrorContexts) As Object
                Return MyBase.GetFormattedValue(State(value), rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
            End Function

            Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
                Dim stored = If(Equals(formattedValue, True), TrueValue, FalseValue)
                If TypeOf formattedValue Is Boolean AndAlso stored IsNot Nothing Then Return stored
                Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
            End Function

            Protected Overrides Sub Paint(graphics As Graphics, clipBounds As Rectangle, cellBounds As Rectangle, rowIndex As Integer, elementState As DataGridViewElementStates, value As Object, formattedValue As Object, errorText As String, cellStyle As DataGridViewCellStyle, advancedBorderStyle As DataGridViewAdvancedBorderStyle, paintParts As DataGridViewPaintParts)
                If Not IsInEditMode Then Show(formattedValue)
                MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, elementState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)
            End Sub

            Public Overrides Sub PrepareEditingCellForEdit(selectAll As Boolean)
                MyBase.PrepareEditingCellForEdit(selectAll)
                Show(State(Value))
            End Sub

            Protected Overrides Function SetValue(rowIndex As Integer, value As Object) As Boolean
                SetValue = MyBase.SetValue(rowIndex, value)
                Show(State(value))
            End Function
        End Class
    End Class
End Namespace
