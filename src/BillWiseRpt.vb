''' <summary>
''' Lets the user settle a ledger's vouchers bill by bill against settlement entries kept in a
''' separate table. On load it points three table adapters at one connection string, fills the
''' dataset and sets numeric formats. A timer then filters the ledger grid to the chosen ledger's
''' Sales or Purchase, Journal and Opening rows. Entering a ledger row filters the settlement grids
''' and refreshes the running totals in text boxes, which the amount box and the Button1 and Button2
''' handlers read. Those handlers add or remove a settlement row, write the totals and status back
''' to the ledger row, and save both tables.
''' </summary>
Public Class BillWiseRpt

    ''' <summary>
    ''' True between MouseDown and MouseUp on Panel2; mousex and mousey hold the cursor's offset
    ''' from the form's top-left corner, in screen pixels.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' Keeps the recorded offset so the form follows the cursor; e.g. Left 100 with cursor
            ' X 130 gives mousex 30, and a cursor at X 200 then moves Left to 170.
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' The offsets use Cursor.Position rather than e.X and e.Y so they are in screen
        ' coordinates, the same as Me.Left and Me.Top of a top-level form.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        ' Repaints the whole form once dragging ends.
        Me.Refresh()
    End Sub

#Region " BindingNavigator Save "
    Private Sub LedgerMasterBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerMasterBindingNavigatorSaveItem.Click
        ' Validate commits any pending control edit and EndEdit pushes the current row into the
        ' DataTable before UpdateAll writes changed rows to the database.
        Me.Validate()
        Me.LedgerMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub
#End Region
    Private Sub BillWiseRpt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Writes the current user's Windows short date pattern in the registry, so the change
        ' reaches that user's other programs, not only this form.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")

        ' All three adapters must get the connection string before the Fill calls below, which use
        ' those connections.
        Me.BVSettlementTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        Me.LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.BVSettlementTableAdapter.Fill(Me.RPDataDataSet.BVSettlement)
        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)
        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)

        ' If the selector form cannot be read, the error jumps to L0 and the ledger box keeps its
        ' current text.
        On Error GoTo L0

        ' The ledger name chosen on the selector form is what the Timer1 filter and the filter
        ' buttons match LedName against.
        LedgerTxt.Text = HedRptSecletorFrm.ComboBox1.Text

L0:
        On Error GoTo L1

        ' Columns 6, 7, 11 and 12 get N2 to N5 by the decimal-places setting; any other value
        ' leaves the designer formats, and an error here skips to L1, the end of the method.
        If Form1.DecimalPlTextBox.Text = "2" Then
            Me.LedgerMasterDataGridView.Columns(6).DefaultCellStyle.Format = "N2"
            Me.LedgerMasterDataGridView.Columns(7).DefaultCellStyle.Format = "N2"
            Me.LedgerMasterDataGridView.Columns(11).DefaultCellStyle.Format = "N2"
            Me.LedgerMasterDataGridView.Columns(12).DefaultCellStyle.Format = "N2"
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            Me.LedgerMasterDataGridView.Columns(6).DefaultCellStyle.Format = "N3"
            Me.LedgerMasterDataGridView.Columns(7).DefaultCellStyle.Format = "N3"
            Me.LedgerMasterDataGridView.Columns(11).DefaultCellStyle.Format = "N3"
            Me.LedgerMasterDataGridView.Columns(12).DefaultCellStyle.Format = "N3"
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            Me.LedgerMasterDataGridView.Columns(6).DefaultCellStyle.Format = "N4"
            Me.LedgerMasterDataGridView.Columns(7).DefaultCellStyle.Format = "N4"
            Me.LedgerMasterDataGridView.Columns(11).DefaultCellStyle.Format = "N4"
            Me.LedgerMasterDataGridView.Columns(12).DefaultCellStyle.Format = "N4"
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            Me.LedgerMasterDataGridView.Columns(6).DefaultCellStyle.Format = "N5"
            Me.LedgerMasterDataGridView.Columns(7).DefaultCellStyle.Format = "N5"
            Me.LedgerMasterDataGridView.Columns(11).DefaultCellStyle.Format = "N5"
            Me.LedgerMasterDataGridView.Columns(12).DefaultCellStyle.Format = "N5"
        End If

        ' Only the amount column of the settlement grid is formatted.
        If Form1.DecimalPlTextBox.Text = "2" Then
            Me.BVSettlementDataGridView.Columns(6).DefaultCellStyle.Format = "N2"
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            Me.BVSettlementDataGridView.Columns(6).DefaultCellStyle.Format = "N3"
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            Me.BVSettlementDataGridView.Columns(6).DefaultCellStyle.Format = "N4"
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            Me.BVSettlementDataGridView.Columns(6).DefaultCellStyle.Format = "N5"
        End If

L1:
    End Sub

    Private Sub LedgerTxt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LedgerTxt.SelectedIndexChanged

    End Sub

    Private Sub AddBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LedgerMasterDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMasterDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Runs each time a ledger-grid cell gets focus: works out the voucher amount, filters both
    ''' settlement lists to the current voucher and totals them, then enables the amount box.
    ''' </summary>
    Private Sub LedgerMasterDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles LedgerMasterDataGridView.CellEnter

        On Error GoTo L0

        ' Columns 6 and 7 hold the row's two amounts; when they are equal the voucher amount box
        ' is left unchanged. Opening and Journal add them, Sales takes 6 minus 7 and Purchase 7
        ' minus 6, e.g. Purchase with 0 and 1500 gives 1500. An error such as an empty cell jumps
        ' to L0.
        If Me.LedgerMasterDataGridView.CurrentRow.Cells(6).Value <> Me.LedgerMasterDataGridView.CurrentRow.Cells(7).Value Then

            If Me.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = "Opening" Then

                Me.dbcrtotoaltxt.Text = Me.LedgerMasterDataGridView.CurrentRow.Cells(6).Value + Me.LedgerMasterDataGridView.CurrentRow.Cells(7).Value
            End If

            If Me.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = "Journal" Then
                Me.dbcrtotoaltxt.Text = Me.LedgerMasterDataGridView.CurrentRow.Cells(6).Value + Me.LedgerMasterDataGridView.CurrentRow.Cells(7).Value
            End If
            If Me.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = "Sales" Then
                Me.dbcrtotoaltxt.Text = Me.LedgerMasterDataGridView.CurrentRow.Cells(6).Value - Me.LedgerMasterDataGridView.CurrentRow.Cells(7).Value
            End If
            If Me.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = "Purchase" Then
                Me.dbcrtotoaltxt.Text = Me.LedgerMasterDataGridView.CurrentRow.Cells(7).Value - Me.LedgerMasterDataGridView.CurrentRow.Cells(6).Value
            End If
        Else

        End If

L0:


        ' The ledger voucher's number and type select its settlement rows; Val turns the voucher
        ' number box into a number before it goes into the quoted filter, so 0012 becomes 12.
        Me.BVSettlementBindingSource.Filter = "VcNo = '" & Val(LedVnoTextBox.Text) & "'and VcTyped ='" & Me.LedgerMasterDataGridView.CurrentRow.Cells(2).Value & "'"

        ' The second list shows rows filed under the settling voucher (SetVc and SetVcNo); its
        ' DataGridView1 rows feed Total2.
        Me.BVSettlementBindingSource1.Filter = "SetVcNo = '" & Val(SetVcNoTxt.Text) & "'and SetVc ='" & Me.SetVcTxt.Text & "'"
        ' The running total is a String, but VB converts it to a number at each + with a numeric
        ' cell value, so the loop adds rather than joins.
        Dim dbcrtotal As String = 0
        For i As Integer = 0 To Me.BVSettlementDataGridView.RowCount - 1
            dbcrtotal = dbcrtotal + Me.BVSettlementDataGridView.Rows(i).Cells(6).Value
        Next
        Me.TotalTxt.Text = dbcrtotal

        On Error GoTo L1
        ' Formatting adds group commas, which must be stripped because Val stops at the first
        ' comma: Val of 456,789.00 is 456, while Val of 456789.00 is 456789.
        If Form1.DecimalPlTextBox.Text = "2" Then
            Me.TotalTxt.Text = String.Format("{0:n2}", Val(Me.TotalTxt.Text)) ' --> this will have 456,789.00 (commas and 2 decimal places)
            Me.TotalTxt.Text = Me.TotalTxt.Text.Replace(",", String.Empty) ' --> this wil lremove the comma and show 456789.00

        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            Me.TotalTxt.Text = String.Format("{0:n3}", Val(Me.TotalTxt.Text)) ' --> this will have 456,789.00 (commas and 2 decimal places)
            Me.TotalTxt.Text = Me.TotalTxt.Text.Replace(",", String.Empty) ' --> this wil lremove the comma and show 456789.00


        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            Me.TotalTxt.Text = String.Format("{0:n4}", Val(Me.TotalTxt.Text)) ' --> this will have 456,789.00 (commas and 2 decimal places)
            Me.TotalTxt.Text = Me.TotalTxt.Text.Replace(",", String.Empty) ' --> this wil lremove the comma and show 456789.00

        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            Me.TotalTxt.Text = String.Format("{0:n5}", Val(Me.TotalTxt.Text)) ' --> this will have 456,789.00 (commas and 2 decimal places)
            Me.TotalTxt.Text = Me.TotalTxt.Text.Replace(",", String.Empty) ' --> this wil lremove the comma and show 456789.00

        End If
L1:


        ' Total2 sums the amount column of every row DataGridView1 shows under the second filter.
        Dim dbcrdebittotal As String = 0

        For i As Integer = 0 To Me.DataGridView1.RowCount - 1
            dbcrdebittotal = dbcrdebittotal + Me.DataGridView1.Rows(i).Cells(6).Value

        Next

        Me.Total2.Text = dbcrdebittotal
        ' The amount box is enabled only once a ledger row has been entered and the totals it is
        ' checked against have been filled.
        Me.AmtTxt.Enabled = True
    End Sub

    Private Sub AmtTxt_TextChanged(sender As Object, e As EventArgs) Handles AmtTxt.TextChanged
        ' Remaining voucher balance after the typed amount: voucher 1000, already settled 400,
        ' typed 250 gives 350. Val reads an empty box as 0.
        Me.balTxt.Text = Val(Me.dbcrtotoaltxt.Text) - Val(Me.TotalTxt.Text) - Val(Me.AmtTxt.Text)
        ' The same check against the settling voucher: RcptAmt less what is already filed under it
        ' in Total2, less the typed amount.
        Me.BalTxt2.Text = Val(Me.RcptAmt.Text) - Val(Me.Total2.Text) - Val(Me.AmtTxt.Text)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()


    End Sub

    ''' <summary>
    ''' Records the typed amount as a new settlement row for the current ledger voucher, then writes
    ''' the settled total, remaining balance and status back to that voucher and saves both tables.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        If Me.AmtTxt.Text = "" Then
            MsgBox("Please Enter the settlement value")

            Exit Sub

        End If

        ' Both balances must be zero or more, so the amount cannot exceed what is left on the
        ' voucher or on the settling voucher; with voucher 1000, settled 400 and amount 700,
        ' balTxt is -300 and the save stops. The string "0" is compared as a number.
        If Val(balTxt.Text) < "0" Or Val(BalTxt2.Text) < "0" Then
            MsgBox("Please verify the value")
            Exit Sub

        End If
        If Me.SettleStausTextBox.Text = "Settled" Then
            MsgBox("This Voucher Already Settled")

            Exit Sub

        End If


        ' The voucher amount is recomputed from the current ledger row as in CellEnter, here
        ' without the equal-amounts check, so the test below uses fresh values.
        If Me.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = "Opening" Then

            Me.dbcrtotoaltxt.Text = Me.LedgerMasterDataGridView.CurrentRow.Cells(6).Value + Me.LedgerMasterDataGridView.CurrentRow.Cells(7).Value
        End If


        If Me.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = "Journal" Then
            Me.dbcrtotoaltxt.Text = Me.LedgerMasterDataGridView.CurrentRow.Cells(6).Value + Me.LedgerMasterDataGridView.CurrentRow.Cells(7).Value
        End If


        If Me.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = "Sales" Then
            Me.dbcrtotoaltxt.Text = Me.LedgerMasterDataGridView.CurrentRow.Cells(6).Value - Me.LedgerMasterDataGridView.CurrentRow.Cells(7).Value
        End If


        If Me.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = "Purchase" Then
            Me.dbcrtotoaltxt.Text = Me.LedgerMasterDataGridView.CurrentRow.Cells(7).Value - Me.LedgerMasterDataGridView.CurrentRow.Cells(6).Value
        End If


        ' TotalTxt still holds the settlements made before this one, so a voucher whose earlier
        ' settlements already reach its amount is refused.
        If Val(Me.dbcrtotoaltxt.Text) <= Val(Me.TotalTxt.Text) Then
            MsgBox("Please Enter Currect Value")

            Exit Sub

        End If


        ' AddNew appends a row and makes it the current grid row, which the cell writes below fill
        ' in; its amount is then part of the total computed next.
        Me.BVSettlementBindingSource.AddNew()


        ' Cells 1 and 2 take the settling voucher, cell 3 the ledger voucher type, and cells 4 and
        ' 5 copy ledger columns 4 and 5 into the new row.
        Me.BVSettlementDataGridView.CurrentRow.Cells(1).Value = Me.SetVcTxt.Text
        Me.BVSettlementDataGridView.CurrentRow.Cells(2).Value = Me.SetVcNoTxt.Text
        Me.BVSettlementDataGridView.CurrentRow.Cells(3).Value = Me.LedgerMasterDataGridView.CurrentRow.Cells(2).Value
        Me.BVSettlementDataGridView.CurrentRow.Cells(4).Value = Me.LedgerMasterDataGridView.CurrentRow.Cells(4).Value
        Me.BVSettlementDataGridView.CurrentRow.Cells(5).Value = Me.LedgerMasterDataGridView.CurrentRow.Cells(5).Value

        Me.BVSettlementDataGridView.CurrentRow.Cells(6).Value = Val(Me.AmtTxt.Text)

        Dim dbcrtotal As String = 0
        For i As Integer = 0 To Me.BVSettlementDataGridView.RowCount - 1
            dbcrtotal = dbcrtotal + Me.BVSettlementDataGridView.Rows(i).Cells(6).Value
        Next
        Me.TotalTxt.Text = dbcrtotal

        ' An error in formatting jumps to L0, leaving TotalTxt as the unformatted sum.
        On Error GoTo L0
        If Form1.DecimalPlTextBox.Text = "2" Then
            Me.TotalTxt.Text = String.Format("{0:n2}", Val(Me.TotalTxt.Text)) ' --> this will have 456,789.00 (commas and 2 decimal places)
            Me.TotalTxt.Text = Me.TotalTxt.Text.Replace(",", String.Empty) ' --> this wil lremove the comma and show 456789.00


        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            Me.TotalTxt.Text = String.Format("{0:n3}", Val(Me.TotalTxt.Text)) ' --> this will have 456,789.00 (commas and 2 decimal places)
            Me.TotalTxt.Text = Me.TotalTxt.Text.Replace(",", String.Empty) ' --> this wil lremove the comma and show 456789.00


        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            Me.TotalTxt.Text = String.Format("{0:n4}", Val(Me.TotalTxt.Text)) ' --> this will have 456,789.00 (commas and 2 decimal places)
            Me.TotalTxt.Text = Me.TotalTxt.Text.Replace(",", String.Empty) ' --> this wil lremove the comma and show 456789.00


        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            Me.TotalTxt.Text = String.Format("{0:n5}", Val(Me.TotalTxt.Text)) ' --> this will have 456,789.00 (commas and 2 decimal places)
            Me.TotalTxt.Text = Me.TotalTxt.Text.Replace(",", String.Empty) ' --> this wil lremove the comma and show 456789.00


        End If
L0:

        ' Columns 9 to 12 of the ledger row store the settling voucher, the total settled and the
        ' remaining amount; e.g. voucher 1000 with total 650 stores 650 and 350.
        Me.LedgerMasterDataGridView.CurrentRow.Cells(9).Value = Me.SetVcTxt.Text
        Me.LedgerMasterDataGridView.CurrentRow.Cells(10).Value = Me.SetVcNoTxt.Text
        Me.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = Val(Me.TotalTxt.Text)
        Me.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Val(Me.dbcrtotoaltxt.Text) - Val(Me.TotalTxt.Text)
        ' Status is Settled when the total matches the voucher exactly and Partially Settled while
        ' it is below; the status box mirrors it, so a second Button1 on a settled voucher is
        ' refused.
        If Val(Me.dbcrtotoaltxt.Text) = Val(Me.TotalTxt.Text) Then
            Me.LedgerMasterDataGridView.CurrentRow.Cells(13).Value = "Settled"
            Me.SettleStausTextBox.Text = "Settled"

        End If

        If Val(Me.dbcrtotoaltxt.Text) > Val(Me.TotalTxt.Text) Then
            Me.LedgerMasterDataGridView.CurrentRow.Cells(13).Value = "Partially Settled"
            Me.SettleStausTextBox.Text = "Partially Settled"

        End If

        ' The ledger row edits are saved through the TableAdapterManager first, then the
        ' settlement table through its own adapter.
        Me.Validate()
        Me.LedgerMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

        Me.Validate()
        Me.BVSettlementBindingSource.EndEdit()
        Me.BVSettlementTableAdapter.Update(Me.RPDataDataSet)



        ' Reapplying the second filter refreshes DataGridView1 before Total2 is recounted.
        Me.BVSettlementBindingSource1.Filter = "SetVcNo = '" & Val(SetVcNoTxt.Text) & "'and SetVc ='" & Me.SetVcTxt.Text & "'"
        Dim dbcrdebittotal As String = 0

        For i As Integer = 0 To Me.DataGridView1.RowCount - 1
            dbcrdebittotal = dbcrdebittotal + Me.DataGridView1.Rows(i).Cells(6).Value

        Next

        Me.Total2.Text = dbcrdebittotal

        ' Clearing AmtTxt raises TextChanged, which recomputes both balances with an amount of 0
        ' before balTxt is blanked.
        Me.AmtTxt.Text = ""
        Me.balTxt.Text = ""

        Me.AmtTxt.Focus()
    End Sub

    ''' <summary>
    ''' Deletes the current settlement row and recomputes the voucher amount, totals and status of
    ''' the current ledger row as Button1 does, then saves both tables.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' RemoveCurrent takes the row out before the loop, so the totals below no longer count its
        ' amount.
        Me.BVSettlementBindingSource.RemoveCurrent()

        If Me.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = "Opening" Then

            Me.dbcrtotoaltxt.Text = Me.LedgerMasterDataGridView.CurrentRow.Cells(6).Value + Me.LedgerMasterDataGridView.CurrentRow.Cells(7).Value
        End If


        If Me.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = "Journal" Then
            Me.dbcrtotoaltxt.Text = Me.LedgerMasterDataGridView.CurrentRow.Cells(6).Value + Me.LedgerMasterDataGridView.CurrentRow.Cells(7).Value
        End If


        If Me.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = "Sales" Then
            Me.dbcrtotoaltxt.Text = Me.LedgerMasterDataGridView.CurrentRow.Cells(6).Value - Me.LedgerMasterDataGridView.CurrentRow.Cells(7).Value
        End If


        If Me.LedgerMasterDataGridView.CurrentRow.Cells(2).Value = "Purchase" Then
            Me.dbcrtotoaltxt.Text = Me.LedgerMasterDataGridView.CurrentRow.Cells(7).Value - Me.LedgerMasterDataGridView.CurrentRow.Cells(6).Value
        End If

        Dim dbcrtotal As String = 0
        For i As Integer = 0 To Me.BVSettlementDataGridView.RowCount - 1
            dbcrtotal = dbcrtotal + Me.BVSettlementDataGridView.Rows(i).Cells(6).Value
        Next
        Me.TotalTxt.Text = dbcrtotal

        On Error GoTo L0
        If Form1.DecimalPlTextBox.Text = "2" Then
            Me.TotalTxt.Text = String.Format("{0:n2}", Val(Me.TotalTxt.Text)) ' --> this will have 456,789.00 (commas and 2 decimal places)
            Me.TotalTxt.Text = Me.TotalTxt.Text.Replace(",", String.Empty) ' --> this wil lremove the comma and show 456789.00


        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            Me.TotalTxt.Text = String.Format("{0:n3}", Val(Me.TotalTxt.Text)) ' --> this will have 456,789.00 (commas and 2 decimal places)
            Me.TotalTxt.Text = Me.TotalTxt.Text.Replace(",", String.Empty) ' --> this wil lremove the comma and show 456789.00


        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            Me.TotalTxt.Text = String.Format("{0:n4}", Val(Me.TotalTxt.Text)) ' --> this will have 456,789.00 (commas and 2 decimal places)
            Me.TotalTxt.Text = Me.TotalTxt.Text.Replace(",", String.Empty) ' --> this wil lremove the comma and show 456789.00


        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            Me.TotalTxt.Text = String.Format("{0:n5}", Val(Me.TotalTxt.Text)) ' --> this will have 456,789.00 (commas and 2 decimal places)
            Me.TotalTxt.Text = Me.TotalTxt.Text.Replace(",", String.Empty) ' --> this wil lremove the comma and show 456789.00


        End If
L0:
        Me.BVSettlementBindingSource1.Filter = "SetVcNo = '" & Val(SetVcNoTxt.Text) & "'and SetVc ='" & Me.SetVcTxt.Text & "'"
        Dim dbcrdebittotal As String = 0

        For i As Integer = 0 To Me.DataGridView1.RowCount - 1
            dbcrdebittotal = dbcrdebittotal + Me.DataGridView1.Rows(i).Cells(6).Value

        Next

        Me.Total2.Text = dbcrdebittotal


        ' With voucher 1000 and remaining settlements of 300, column 11 becomes 300, column 12
        ' becomes 700 and the status Partially Settled.
        Me.LedgerMasterDataGridView.CurrentRow.Cells(11).Value = Val(Me.TotalTxt.Text)
        Me.LedgerMasterDataGridView.CurrentRow.Cells(12).Value = Val(Me.dbcrtotoaltxt.Text) - Val(Me.TotalTxt.Text)
        If Val(Me.dbcrtotoaltxt.Text) = Val(Me.TotalTxt.Text) Then
            Me.LedgerMasterDataGridView.CurrentRow.Cells(13).Value = "Settled"
            Me.SettleStausTextBox.Text = "Settled"

        End If

        If Val(Me.dbcrtotoaltxt.Text) > Val(Me.TotalTxt.Text) Then
            Me.LedgerMasterDataGridView.CurrentRow.Cells(13).Value = "Partially Settled"
            Me.SettleStausTextBox.Text = "Partially Settled"

        End If

        ' When nothing is settled the remaining amount equals the whole voucher, e.g. 1000 and
        ' 1000, so the Partially Settled set just above is replaced by an empty status.
        If Val(Me.dbcrtotoaltxt.Text) = Val(Me.LedgerMasterDataGridView.CurrentRow.Cells(12).Value) Then
            Me.LedgerMasterDataGridView.CurrentRow.Cells(13).Value = ""
            Me.SettleStausTextBox.Text = ""

        End If

        ' Saved in the same order as in Button1: ledger rows first, then settlement rows.
        Me.Validate()
        Me.LedgerMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

        Me.Validate()
        Me.BVSettlementBindingSource.EndEdit()
        Me.BVSettlementTableAdapter.Update(Me.RPDataDataSet)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)


    End Sub

    ''' <summary>
    ''' Label8 serves as a tick counter; on the fifth tick the ledger filter is applied once, the
    ''' timer stops and the counter resets to 0, so the filter waits five intervals after the timer
    ''' starts.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Label8.Text = Val(Label8.Text) + 1
        If Label8.Text = "5" Then

            ' Customers see their Sales vouchers and suppliers their Purchase vouchers, each with
            ' Journal and Opening rows of the same ledger. AND binds tighter than OR in the filter
            ' expression, so each type is paired with its own LedName test. Single quotes in the
            ' name are doubled so the literal stays closed, e.g. A'B becomes A''B.
            If LedgerTypeTextBox.Text = "CUSTOMER" Then

                Me.LedgerMasterBindingSource.Filter = "LedVtype = 'Sales'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
                "'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
                "'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
                "'or LedVtype ='Opening'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & "'"
            End If

            If LedgerTypeTextBox.Text = "SUPPLIER" Then

                Me.LedgerMasterBindingSource.Filter = "LedVtype = 'Purchase'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
                "'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
                "'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
                "'or LedVtype ='Opening'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & "'"
            End If

            ' Rows are sorted ascending by the first column after each filter change.
            Me.LedgerMasterDataGridView.Sort(Me.LedgerMasterDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            Timer1.Enabled = False
            Label8.Text = "0"
        End If


    End Sub

    ''' <summary>
    ''' Like the Timer1 filter, but only the Sales or Purchase rows are limited to those not
    ''' Settled; Journal and Opening rows still appear whatever their status. IsNull maps a missing
    ''' status to '' so rows never settled are included.
    ''' </summary>
    Private Sub PendingBtn_Click(sender As Object, e As EventArgs) Handles PendingBtn.Click

        If LedgerTypeTextBox.Text = "CUSTOMER" Then

            Me.LedgerMasterBindingSource.Filter = "LedVtype = 'Sales'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'and IsNull(SettleStaus,'') <>'Settled'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'or LedVtype ='Opening'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & "'"
        End If


        If LedgerTypeTextBox.Text = "SUPPLIER" Then
            Me.LedgerMasterBindingSource.Filter = "LedVtype = 'Purchase'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'and IsNull(SettleStaus,'') <>'Settled'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'or LedVtype ='Opening'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & "'"
        End If


        Me.LedgerMasterDataGridView.Sort(Me.LedgerMasterDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

    End Sub

    ''' <summary>
    ''' Shows Sales or Purchase rows whose status is Settled, while Journal and Opening rows of the
    ''' ledger are listed regardless of status.
    ''' </summary>
    Private Sub SettledBtn_Click(sender As Object, e As EventArgs) Handles SettledBtn.Click

        If LedgerTypeTextBox.Text = "CUSTOMER" Then
            Me.LedgerMasterBindingSource.Filter = "LedVtype = 'Sales'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'and SettleStaus ='Settled'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'or LedVtype ='Opening'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & "'"
        End If

        If LedgerTypeTextBox.Text = "SUPPLIER" Then
            Me.LedgerMasterBindingSource.Filter = "LedVtype = 'Purchase'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'and SettleStaus ='Settled'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'or LedVtype ='Opening'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & "'"
        End If

        Me.LedgerMasterDataGridView.Sort(Me.LedgerMasterDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)


    End Sub

    ''' <summary>
    ''' Restores the full filter that Timer1 applies.
    ''' </summary>
    Private Sub AllBtn_Click(sender As Object, e As EventArgs) Handles AllBtn.Click
        If LedgerTypeTextBox.Text = "CUSTOMER" Then
            Me.LedgerMasterBindingSource.Filter = "LedVtype = 'Sales'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
                "'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
                "'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
                "'or LedVtype ='Opening'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & "'"
        End If

        If LedgerTypeTextBox.Text = "SUPPLIER" Then
            Me.LedgerMasterBindingSource.Filter = "LedVtype = 'Purchase'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'or LedVtype = 'Journal'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & _
            "'or LedVtype ='Opening'and LedName ='" & Me.LedgerTxt.Text.Replace("'", "''") & "'"
        End If


        Me.LedgerMasterDataGridView.Sort(Me.LedgerMasterDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

    End Sub


    Private Sub BillWiseRpt_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' RectangleShape2 is resized to cover the whole form each time the form is activated.
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0

    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click

        MsgBox("This Module Under Updation", vbOKOnly)


    End Sub
End Class
