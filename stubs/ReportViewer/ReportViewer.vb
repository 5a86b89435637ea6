' Stand-in for Microsoft.Reporting.WinForms (the report viewer control and its local report), which renders
' .rdlc report designs. This one does not read the designs: RefreshReport shows the rows of each of the
' report's data sources, under the source's name, in read-only grids, and PrintDialog prints those rows.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percent
    End Enum

    Public Enum PageCountMode
        Actual
    End Enum

    Public Enum DisplayMode
        PrintLayout
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Public Property ReportPath As String
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
    End Class

    Public Class ReportViewer
        Inherits UserControl

        ''' <summary>
        ''' The toolbar holds only Print and Refresh. The real viewer's toolbar also has page
        ''' navigation, zoom, find, export and stop controls, so their Show properties change
        ''' nothing here.
        ''' </summary>
        Private ReadOnly tools As New ToolStrip()
        Private ReadOnly printButton As New ToolStripButton("Print")
        Private ReadOnly refreshButton As New ToolStripButton("Refresh")
        Private ReadOnly page As New Panel() With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.White}
        Private ReadOnly shown As New List(Of KeyValuePair(Of String, DataTable))
        Private printed As Integer
        Private toolBar As Boolean = True

        Public ReadOnly Property LocalReport As New LocalReport()
        ''' <summary>
        ''' ZoomMode and PageCountMode are stored but never read, so they change neither the grids
        ''' nor the printout, where the real viewer zooms and counts pages by them.
        ''' </summary>
        Public Property ZoomMode As ZoomMode
        Public Property PageCountMode As PageCountMode
        Public ReadOnly Property DisplayMode As DisplayMode
        Public Property ShowBackButton As Boolean = True
        Public Property ShowContextMenu As Boolean = True
        Public Property ShowCredentialPrompts As Boolean = True
        Public Property ShowDocumentMapButton As Boolean = True
        Public Property ShowExportButton As Boolean = True
        Public Property ShowFindControls As Boolean = True
        Public Property ShowPageNavigationControls As Boolean = True
        Public Property ShowParameterPrompts As Boolean = True
        Public Property ShowProgress As Boolean = True
        Public Property ShowPromptAreaButton As Boolean = True
        Public Property ShowStopButton As Boolean = True
        Public Property ShowZoomControl As Boolean = True

        Public Sub New()
            tools.Items.AddRange(New ToolStripItem() {printButton, refreshButton})
            AddHandler printButton.Click, Sub() PrintDialog()
            AddHandler refreshButton.Click, Sub() RefreshReport()
            AddHandler page.Resize, Sub() Arrange()
            Controls.Add(page)
            Controls.Add(tools)
        End Sub

        Public Property ShowToolBar As Boolean
            Get
                Return toolBar
            End Get
            Set(value As Boolean)
                toolBar = value
                tools.Visible = value
            End Set
        End Property

        Public Property ShowPrintButton As Boolean
            Get
                Return printButton.Available
            End Get
            Set(value As Boolean)
                printButton.Available = value
            End Set
        End Property

        Public Property ShowRefreshButton As Boolean
            Get
                Return refreshButton.Available
            End Get
            Set(value As Boolean)
                refreshButton.Available = value
            End Set
        End Property

        ''' <summary>
        ''' This only records the mode, and the same grids show in either mode, unlike the real
        ''' viewer, whose print layout shows the report as printed pages.
        ''' </summary>
        Public Sub SetDisplayMode(mode As DisplayMode)
            _DisplayMode = mode
        End Sub

        ' Takes a copy of each data source's current rows (a BindingSource with its filter, or a table) and shows it.
        Public Sub RefreshReport()
            shown.Clear()
            While page.Controls.Count > 0
                page.Controls(0).Dispose()
            End While
            For Each ds In LocalReport.DataSources
                Dim t As New DataTable(ds.Name)
                Dim fields = ListBindingHelper.GetListItemProperties(ds.Value)
                For Each p As PropertyDescriptor In fields
                    If Not GetType(IList).IsAssignableFrom(p.PropertyType) Then t.Columns.Add(p.Name, If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
                Next
                For Each row In CType(ListBindingHelper.GetList(ds.Value), IEnumerable)
                    t.Rows.Add(t.Columns.Cast(Of DataColumn)().Select(Function(c) If(fields(c.ColumnName).GetValue(row), DBNull.Value)).ToArray())
                Next
                shown.Add(New KeyValuePair(Of String, DataTable)(ds.Name, t))
                page.Controls.Add(New Label() With {.Text = ds.Name, .AutoSize = True, .Font = New Font(Font, FontStyle.Bold)})
                page.Controls.Add(New DataGridView() With {.DataSource = t, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                                  .RowHeadersVisible = False, .BackgroundColor = Color.White, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells})
            Next
            Arrange()
        End Sub

        Private Sub Arrange()
            Dim y = page.AutoScrollPosition.Y + 4
            For Each c As Control In page.Controls
                c.Location = New Point(4, y)
                Dim g = TryCast(c, DataGridView)
                If g IsNot Nothing Then g.Size = New Size(Math.Max(100, page.ClientSize.Width - 8 - SystemInformation.VerticalScrollBarWidth), g.ColumnHeadersHeight + CType(g.DataSource, DataTable).Rows.Count * g.RowTemplate.Height + SystemInformation.HorizontalScrollBarHeight + 4)
                y += c.Height + 4
            Next
        End Sub

        Public Function PrintDialog() As DialogResult
            Using dlg As New System.Windows.Forms.PrintDialog(), doc As New PrintDocument()
                dlg.Document = doc
                RetailPlus.PrintFix.Watch(doc)
                Dim result = dlg.ShowDialog(Me)
                If result = DialogResult.OK Then
                    printed = 0
                    AddHandler doc.PrintPage, AddressOf PrintRows
                    doc.Print()
                End If
                Return result
            End Using
        End Function

        ' Prints the shown rows as lines of text: each source's name, then each of its rows as the names and values of
        ' its non-empty columns, wrapped onto as many lines (and pages) as they take.
        Private Sub PrintRows(sender As Object, e As PrintPageEventArgs)
            Using mono As New Font(FontFamily.GenericMonospace, 8)
                Dim h = mono.GetHeight(e.Graphics)
                Dim chars = Math.Max(20, CInt(10 * e.MarginBounds.Width / e.Graphics.MeasureString("0000000000", mono).Width))
                Dim lines As New List(Of String)
                For Each s In shown
                    lines.Add(s.Key)
                    For Each r As DataRow In s.Value.Rows
                        Dim line = ""
                        For Each c As DataColumn In s.Value.Columns
                            Dim value = Convert.ToString(r(c)).Replace(vbCr, "").Replace(vbLf, " ")
                            If value = "" Then Continue For
                            If line.Trim() <> "" AndAlso line.Length + 2 + c.ColumnName.Length + 2 + value.Length > chars Then lines.Add(line) : line = "    "
                            line &= If(line.Trim() = "", "", "  ") & c.ColumnName & ": " & value
                            While line.Length > chars
                                lines.Add(line.Substring(0, chars))
                                line = "    " & line.Substring(chars)
                            End While
                        Next
                        lines.Add(line)
                    Next
                    lines.Add("")
                Next
                Dim y As Single = e.MarginBounds.Top
                While printed < lines.Count AndAlso y + h <= e.MarginBounds.Bottom
                    e.Graphics.DrawString(lines(printed), mono, Brushes.Black, e.MarginBounds.Left, y)
                    y += h
                    printed += 1
                End While
                e.HasMorePages = printed < lines.Count
            End Using
        End Sub

    End Class

End Namespace
