' Prints a receipt for the selected invoice, or a short cash-drawer slip, and then saves pending
' changes in the MainLastINV table. On load, five table adapters get the connection string from
' the loading form and fill their tables, both printer lists are filled, and the ledger is
' filtered to the party from MainTransaction. When INVTxt changes, the main and single rows are
' filtered by invoice number and by the voucher mode held in MainTransaction's caption, and the
' amounts are reformatted to the configured decimal places. Printing tries the first printer and
' then the second, and the page handler draws the header, the grid rows across pages, and the
' totals. Closing puts back MainTransaction's caption and restarts its refresh timer.
Imports System.Drawing.Printing
Imports Microsoft.Win32
Partial Public Class QuickPrintFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents INVTxt As System.Windows.Forms.TextBox
    Friend WithEvents MainLastINVBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Writes the MainLastINV changes after each print, whether printing worked or not.
    ''' </summary>
    Friend WithEvents MainLastINVTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainLastINVTableAdapter
    Friend WithEvents DefaultPrinterComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents InvoiceTittleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MSDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MSMOPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SpecialNotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Its text becomes MainTransaction's caption when this form closes, which sets the voucher
    ''' mode the invoice filters use.
    ''' </summary>
    Friend WithEvents LastInvVoucherModeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrintBtn As System.Windows.Forms.Button
    ''' <summary>
    ''' Each tick runs the print path once and then stops the timer.
    ''' </summary>
    Friend WithEvents PrintClickTimer As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Fallback printer, used only when printing to the first printer raises an error.
    ''' </summary>
    Friend WithEvents DefaultPrinter2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LedgerNamesMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerNamesMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerNamesMasterTableAdapter
    Friend WithEvents LedgerTct02TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PartyTxt As System.Windows.Forms.TextBox
    Friend WithEvents UserTxt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The gross, discount and net boxes are reformatted when the invoice changes and are printed
    ''' in the totals block.
    ''' </summary>
    Friend WithEvents MSSGrossAmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MSSDiscountAmtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MSSNetAmtTextBox As System.Windows.Forms.TextBox

    'To save the data on main form control form
    Private Sub MainBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the edit still open in the focused control and the current
        ' row; without them UpdateAll would not write that last edit.
        Me.Validate()
        Me.MainBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub
    'TO PREVENT FLICKERING

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' The bit is ORed into the base style, so the styles the base form sets are kept.
            Dim param As CreateParams = MyBase.CreateParams
            param.ExStyle = param.ExStyle Or &H2000000
            Return param
        End Get

    End Property
    Private Sub PreVentFlicker()
        ' Turns on double-buffered painting done entirely in WM_PAINT; UpdateStyles applies the
        ' new styles to the window.
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        UpdateStyles()

    End Sub

    Private Sub QuickPrintFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Changes the current user's short-date format in the registry, which all programs of that
        ' user share, every time this form loads.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")

        ' The connection strings must be set before the Fill calls below, or those fills would use
        ' whatever connection the adapters already hold.
        Me.LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainLastINVTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.CompanyTblTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)
        Me.MainLastINVTableAdapter.Fill(Me.RPDataDataSet.MainLastINV)
        Me.MainSingleTableAdapter.Fill(Me.RPDataDataSet.MainSingle)
        Me.CompanyTblTableAdapter.Fill(Me.RPDataDataSet.CompanyTbl)
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)



        ' Both lists are cleared first, so reloading does not add each printer twice.
        DefaultPrinterComboBox.Items.Clear()

        For Each sPrinters As String In PrinterSettings.InstalledPrinters
            DefaultPrinterComboBox.Items.Add(sPrinters)
        Next
        DefaultPrinter2ComboBox.Items.Clear()

        For Each sPrinters As String In PrinterSettings.InstalledPrinters
            DefaultPrinter2ComboBox.Items.Add(sPrinters)
        Next
        PartyTxt.Text = MainTransaction.PartyMain.Text
        ' Single quotes are doubled so a party name such as A'B gives the valid filter LedgerName
        ' = 'A''B'.
        LedgerNamesMasterBindingSource.Filter = "LedgerName = '" & PartyTxt.Text.Replace("'", "''") & "'"
        UserTxt.Text = Form1.UserLabel.Text
    End Sub

    Private Sub printvoucherbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub QuickPrintFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Any runtime error in this handler jumps to the end and leaves the page as drawn so far;
        ' HasMorePages stays false unless it was already set, so the job usually ends there.
        On Error GoTo Err

        ' A caption of "OpenCash" picks a two-line slip and ignores the grid.
        If Me.Text = "OpenCash" Then
            With MainDataGridView
                Dim sf As New StringFormat(StringFormatFlags.LineLimit) 'making string format
                Dim Compname As String = Me.COCompanyNameTextBox.Text
                'set alignment of text to near
                sf.LineAlignment = StringAlignment.Near
                'set trimming to Character
                sf.Trimming = StringTrimming.EllipsisCharacter
                e.Graphics.DrawString("Cash Box Opened ", Me.FontDialog1.Font, Brushes.Black, 0, 10)
                e.Graphics.DrawString("User : " & Form1.UserLabel.Text, Me.FontDialog1.Font, Brushes.Black, 0, 30)
            End With
        Else
            ' Static keeps the next row to print between PrintPage calls, so each new page resumes
            ' at the first row not yet printed.
            Static rowTodo As Integer
            With MainDataGridView
                Dim sf As New StringFormat(StringFormatFlags.LineLimit) 'making string format
                Dim Compname As String = Me.COCompanyNameTextBox.Text
                'set alignment of text to near
                sf.LineAlignment = StringAlignment.Near
                'set trimming to Character
                sf.Trimming = StringTrimming.EllipsisCharacter
                ' The header is drawn at fixed positions on every page, so rows on later pages
                ' also start at 240.
                e.Graphics.DrawString(Compname, New Font("Verdana", 10, FontStyle.Bold), Brushes.Black, 0, 20)
                e.Graphics.DrawString(Me.COAddressTextBox.Text, Me.FontDialog1.Font, Brushes.Black, 0, 40)
                e.Graphics.DrawString("Date : " & Me.MSDateDateTimePicker.Text & "                   MOP : " & Me.MSMOPTextBox.Text, Me.FontDialog1.Font, Brushes.Black, 0, 100)
                e.Graphics.DrawString("Party : " & Me.PartyTxt.Text, Me.FontDialog1.Font, Brushes.Black, 0, 120)
                e.Graphics.DrawString("Mobile : " & Me.LedgerTct02TextBox.Text, Me.FontDialog1.Font, Brushes.Black, 0, 140)
                e.Graphics.DrawString("Sales Staff : " & Me.UserTxt.Text, Me.FontDialog1.Font, Brushes.Black, 0, 160)
                e.Graphics.DrawString(Me.InvoiceTittleTextBox.Text & " : " & Me.INVTxt.Text, Me.FontDialog1.Font, Brushes.Black, 0, 180)
                e.Graphics.DrawString("_____________________________________", Me.FontDialog1.Font, Brushes.Black, 0, 200)

                Dim yPos As Single = 240

                While rowTodo < MainDataGridView.RowCount

                    Dim rowDb As DataGridViewRow = .Rows(rowTodo)
                    Dim Xposition As Single = 0
                    Dim MaxRowHeight As Single = 0

                    Dim dbCell As DataGridViewCell
                    For Each dbCell In rowDb.Cells
                        ' Each cell is drawn in a rectangle the size of its grid cell, placed left
                        ' to right; LineLimit and ellipsis trimming in sf keep text inside that
                        ' rectangle.
                        Dim intCellText As New RectangleF(Xposition, yPos, dbCell.Size.Width, dbCell.Size.Height)
                        e.Graphics.DrawString(MainDataGridView.Rows(dbCell.RowIndex).Cells(dbCell.ColumnIndex).FormattedValue.ToString, .Font, Brushes.Black, intCellText, sf)
                        Xposition += intCellText.Width
                        MaxRowHeight = Math.Max(MaxRowHeight, intCellText.Height)
                    Next
                    yPos += MaxRowHeight
                    rowTodo += 1
                    ' Breaks the page when one more row of the same height would pass the bottom
                    ' margin. With rows 20 high and a bottom of 1000, yPos 980 gives 1000, which
                    ' is not greater, so one more row fits; at 1000 it gives 1020, so a new page
                    ' starts.
                    If yPos + MaxRowHeight > e.MarginBounds.Bottom Then
                        e.HasMorePages = True
                        rowTodo -= 0
                        Exit Sub
                    End If
                End While
                ' Reached only after the last row, so the totals print on the final page only, and
                ' the reset makes the next job start at row 0.
                rowTodo = 0
                Dim VAltPos As Integer
                ' Places the totals just below the last printed row on this page. With the last
                ' row ending at 355, VAltPos is 355, the totals sit at 375, 395 and 415, and the
                ' notes at 455.
                VAltPos = CInt(yPos) - 240
                VAltPos = VAltPos + 240
                e.Graphics.DrawString("_____________________________________", Me.FontDialog1.Font, Brushes.Black, 0, VAltPos)

                e.Graphics.DrawString("TOTAL              : " & Me.MSSGrossAmtTextBox.Text, New Font("Verdana", 10, FontStyle.Bold), Brushes.Black, 0, VAltPos + 20)
                e.Graphics.DrawString("DISCOUNT       : " & Me.MSSDiscountAmtTextBox.Text, New Font("Verdana", 10, FontStyle.Bold), Brushes.Black, 0, VAltPos + 40)
                e.Graphics.DrawString("NET AMOUNT   : " & Me.MSSNetAmtTextBox.Text, New Font("Verdana", 10, FontStyle.Bold), Brushes.Black, 0, VAltPos + 60)

                e.Graphics.DrawString("_____________________________________", Me.FontDialog1.Font, Brushes.Black, 0, VAltPos + 80)
                e.Graphics.DrawString(SpecialNotesTextBox.Text, Me.FontDialog1.Font, Brushes.Black, 0, VAltPos + 100)
            End With
        End If
Err:
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub INVTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INVTxt.TextChanged

        ' The voucher mode is MainTransaction's caption; both filters double single quotes and
        ' select the same invoice and mode in Main and MainSingle.
        MainBindingSource.Filter = "MPurInv = '" & Me.INVTxt.Text.Replace("'", "''") & "'and MVoucherMode ='" & MainTransaction.Text.Replace("'", "''") & "'"
        MainSingleBindingSource.Filter = "MSPurInv = '" & Me.INVTxt.Text.Replace("'", "''") & "'and MSVoucherMode ='" & MainTransaction.Text.Replace("'", "''") & "'"
        ' Filtered by voucher mode only, so the invoice number does not affect this row.
        MainLastINVBindingSource.Filter = "LastInvVoucherMode = '" & MainTransaction.Text.Replace("'", "''") & "'"
        ' When no voucher matches (Open Cash Drawer on the first voucher of a type), the amounts
        ' are left as they are.
        If MainSingleBindingSource.Count = 0 Then Exit Sub

        ' The four checks are exclusive because the setting holds one value. CDbl parses with the
        ' current culture and throws on non-numeric text, which this handler does not catch.
        If Form1.DecimalPlTextBox.Text = "2" Then
            ' Formats to the set number of decimals and then strips group separators. For example,
            ' 1234.5 becomes "1,234.50" and then "1234.50". Decimal settings other than 2 to 5
            ' leave the text unchanged.
            MSSGrossAmtTextBox.Text = String.Format("{0:n2}", CDbl(MSSGrossAmtTextBox.Text))
            MSSGrossAmtTextBox.Text = MSSGrossAmtTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            MSSDiscountAmtTextBox.Text = String.Format("{0:n2}", CDbl(MSSDiscountAmtTextBox.Text))
            MSSDiscountAmtTextBox.Text = MSSDiscountAmtTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            MSSNetAmtTextBox.Text = String.Format("{0:n2}", CDbl(MSSNetAmtTextBox.Text))
            MSSNetAmtTextBox.Text = MSSNetAmtTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
        End If
        ' Three, four and five decimals repeat the two-decimal steps; with 3, 1234.5 becomes
        ' "1,234.500" and then "1234.500".
        If Form1.DecimalPlTextBox.Text = "3" Then
            MSSGrossAmtTextBox.Text = String.Format("{0:n3}", CDbl(MSSGrossAmtTextBox.Text))
            MSSGrossAmtTextBox.Text = MSSGrossAmtTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            MSSDiscountAmtTextBox.Text = String.Format("{0:n3}", CDbl(MSSDiscountAmtTextBox.Text))
            MSSDiscountAmtTextBox.Text = MSSDiscountAmtTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            MSSNetAmtTextBox.Text = String.Format("{0:n3}", CDbl(MSSNetAmtTextBox.Text))
            MSSNetAmtTextBox.Text = MSSNetAmtTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            MSSGrossAmtTextBox.Text = String.Format("{0:n4}", CDbl(MSSGrossAmtTextBox.Text))
            MSSGrossAmtTextBox.Text = MSSGrossAmtTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            MSSDiscountAmtTextBox.Text = String.Format("{0:n4}", CDbl(MSSDiscountAmtTextBox.Text))
            MSSDiscountAmtTextBox.Text = MSSDiscountAmtTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            MSSNetAmtTextBox.Text = String.Format("{0:n4}", CDbl(MSSNetAmtTextBox.Text))
            MSSNetAmtTextBox.Text = MSSNetAmtTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            MSSGrossAmtTextBox.Text = String.Format("{0:n5}", CDbl(MSSGrossAmtTextBox.Text))
            MSSGrossAmtTextBox.Text = MSSGrossAmtTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            MSSDiscountAmtTextBox.Text = String.Format("{0:n5}", CDbl(MSSDiscountAmtTextBox.Text))
            MSSDiscountAmtTextBox.Text = MSSDiscountAmtTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
            MSSNetAmtTextBox.Text = String.Format("{0:n5}", CDbl(MSSNetAmtTextBox.Text))
            MSSNetAmtTextBox.Text = MSSNetAmtTextBox.Text.Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberGroupSeparator, String.Empty)
        End If

    End Sub

    Private Sub QuickPrintFrm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Runs only while the transaction form is still visible.
        If MainTransaction.Visible Then
            PrintClickTimer.Enabled = False
            ' Putting the caption back lets the transaction form's voucher mode follow the
            ' last-invoice record once its refresh timer runs.
            MainTransaction.Text = LastInvVoucherModeTextBox.Text
            MainTransaction.RefreshTimer.Enabled = True

        End If

    End Sub

    Private Sub PrintBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintBtn.Click
        If DefaultPrinterComboBox.Text IsNot Nothing Then
            ' Errors from Print jump to the fallback printer. Errors raised while drawing a page
            ' are caught in the page handler and never reach this point.
            On Error GoTo Err
            Dim setting As PrinterSettings
            ' PrinterSettings is a reference type, so this sets the printer name on the dialog's
            ' own settings, which are then given to PrintDocument1.
            setting = PrintDialog1.PrinterSettings
            setting.PrinterName = DefaultPrinterComboBox.Text
            PrintDocument1.DefaultPageSettings.Landscape = False
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
            GoTo Err2

Err:
            ' Clears the error being handled so the next handler can take effect; if the fallback
            ' also fails, control skips straight to saving.
            On Error GoTo -1
            On Error GoTo Err2
            Dim setting2 As PrinterSettings
            setting2 = PrintDialog1.PrinterSettings
            setting2.PrinterName = DefaultPrinter2ComboBox.Text
            PrintDocument1.DefaultPageSettings.Landscape = False
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
Err2:
            ' Runs after success, after the fallback, or after both printers fail: it commits and
            ' writes the MainLastINV changes and then closes the form.
            Me.Validate()
            Me.MainLastINVBindingSource.EndEdit()
            Me.MainLastINVTableAdapter.Update(Me.RPDataDataSet)
            Me.Close()
        End If
    End Sub

    Private Sub PrintClickTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintClickTimer.Tick
        ' Prints through the same path as the Print button, and that path closes the form.
        PrintBtn_Click(sender, e)
        PrintClickTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Same printing and saving as PrintBtn_Click, but the form stays open, so the voucher can be
    ''' printed again.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DefaultPrinterComboBox.Text IsNot Nothing Then
            On Error GoTo Err
            Dim setting As PrinterSettings
            setting = PrintDialog1.PrinterSettings
            setting.PrinterName = DefaultPrinterComboBox.Text
            PrintDocument1.DefaultPageSettings.Landscape = False
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
            GoTo Err2

Err:
            On Error GoTo -1
            On Error GoTo Err2
            Dim setting2 As PrinterSettings
            setting2 = PrintDialog1.PrinterSettings
            setting2.PrinterName = DefaultPrinter2ComboBox.Text
            PrintDocument1.DefaultPageSettings.Landscape = False
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
Err2:
            Me.Validate()
            Me.MainLastINVBindingSource.EndEdit()
            Me.MainLastINVTableAdapter.Update(Me.RPDataDataSet)
        End If

    End Sub

    Private Sub PartyTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartyTxt.TextChanged

    End Sub
End Class
