' Rebuilds the transaction form on a timer tick and then sets it up for the voucher type named in
' its title. The tick saves the title in Form1.TempFormName, disposes and clears every control,
' reruns InitializeComponent and the load handler, and restores the title. It then applies the
' stock direction code, the grid column widths, the edit and permission rules, the number formats
' and the price list. Settings and permissions come from controls on Form1 and on this form.
' Activation recomputes the extra ledger amount and the net bill, and the close button stops the
' form's timers before closing.
Imports System.Data.OleDb
Imports System.Math
Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the stock direction code chosen from the voucher title: OUT, PROUT, IN, SRIN, NOOUT or
    ''' NOIN.
    ''' </summary>
    Friend WithEvents INOUTText As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Enabled together with TimePicMain only when ChaingingVoucherDateAndTimeTextBox reads
    ''' "Enable".
    ''' </summary>
    Friend WithEvents DatePicMain As System.Windows.Forms.DateTimePicker
    Friend WithEvents TimePicMain As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Checked whenever the form opens from a visible report or search form, before that voucher is
    ''' searched.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Enabled with "Retail" for sales-side vouchers; otherwise disabled and set to "None".
    ''' </summary>
    Friend WithEvents PricelistCombo As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Editable only when BillDiscountTextBox reads "Enable".
    ''' </summary>
    Friend WithEvents DiscountAmtCon As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its text holds the column 4 minus column 5 ledger total from the Activated handler, which is
    ''' then added into the net bill.
    ''' </summary>
    Friend WithEvents ExtraAccBtn As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs once per enable of RefreshTimer and rebuilds the whole form. The title must be saved
    ''' before the controls are cleared and restored after InitializeComponent, because the rebuilt
    ''' form starts with the designer's title and every later check reads Text or TittleHead.
    ''' </summary>
    Private Sub RefreshTimer_Tick(sender As System.Object, e As System.EventArgs) Handles RefreshTimer.Tick

        Form1.TempFormName.Text = Me.Text
        ' Disposing first releases the old controls' resources; Controls.Clear alone would only
        ' detach them.
        DisposeOldControls()
        Me.Controls.Clear()
        InitializeComponent()
        Me.Text = Form1.TempFormName.Text
        ' Reruns the load handler against the freshly created controls, passing the event args as
        ' both arguments.
        MainTransaction_Load(e, e)
        
        TittleHead.Text = Me.Text

        ' Titles not listed in these checks leave INOUTText at its designer value. For example,
        ' "Sales Return" gives "SRIN" and "Purchase Order" gives "NOIN".
        If Text = "Sales" Or Text = "Stock Adjustment(Stock Out)" Or Text = "Delivery Note" Or Text = "JobCard" Or Text = "Cash Memo" Then
            INOUTText.Text = "OUT"
        End If
        If Text = "Purchase Return" Then
            INOUTText.Text = "PROUT"
        End If
        If Text = "Purchase" Or Text = "Opening Stock" Or Text = "Stock Adjustment(Stock In)" Or Text = "Receipt Note" Then
            INOUTText.Text = "IN"
        End If
        If Text = "Sales Return" Then
            INOUTText.Text = "SRIN"

        End If

        If Text = "Quotation" Or Text = "Sales Order" Then
            INOUTText.Text = "NOOUT"

        End If
        If Text = "Purchase Order" Then
            INOUTText.Text = "NOIN"
        End If

        ' Stretches the background rectangle to cover the whole form from its top-left corner.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        Me.BackColor = Color.White

        ' Val turns the width text into a number, and the comparison with "0" is numeric. Empty or
        ' non-numeric text therefore also hides the column. A text such as "80" sets column 0 to
        ' 80 pixels. Each block below maps one width box to grid columns 1 through 16 in the same
        ' way.
        If Val(WidthSNoTextBox.Text) = "0" Then
            MainDataGridView.Columns(0).Visible = False
        Else
            MainDataGridView.Columns(0).Width = Val(WidthSNoTextBox.Text)
        End If
        If Val(WidthItemCodeTextBox.Text) = "0" Then
            MainDataGridView.Columns(1).Visible = False
        Else
            MainDataGridView.Columns(1).Width = Val(WidthItemCodeTextBox.Text)
        End If
        If Val(WidthItemNameTextBox.Text) = "0" Then
            MainDataGridView.Columns(2).Visible = False
        Else
            MainDataGridView.Columns(2).Width = Val(WidthItemNameTextBox.Text)
        End If
        If Val(WidthQtyTextBox.Text) = "0" Then
            MainDataGridView.Columns(3).Visible = False
        Else
            MainDataGridView.Columns(3).Width = Val(WidthQtyTextBox.Text)
        End If
        If Val(WidthUnitTextBox.Text) = "0" Then
            MainDataGridView.Columns(4).Visible = False
        Else
            MainDataGridView.Columns(4).Width = Val(WidthUnitTextBox.Text)
        End If
        If Val(WidthCostTextBox.Text) = "0" Then
            MainDataGridView.Columns(5).Visible = False
        Else
            MainDataGridView.Columns(5).Width = Val(WidthCostTextBox.Text)
        End If
        If Val(WidthSalesPriceTextBox.Text) = "0" Then
            MainDataGridView.Columns(6).Visible = False
        Else
            MainDataGridView.Columns(6).Width = Val(WidthSalesPriceTextBox.Text)
        End If
        If Val(WidthTaxPersendageTextBox.Text) = "0" Then
            MainDataGridView.Columns(7).Visible = False
        Else
            MainDataGridView.Columns(7).Width = Val(WidthTaxPersendageTextBox.Text)
        End If
        If Val(WidthTaxAmtTextBox.Text) = "0" Then
            MainDataGridView.Columns(8).Visible = False
        Else
            MainDataGridView.Columns(8).Width = Val(WidthTaxAmtTextBox.Text)
        End If
        If Val(WidthTotalTaxTextBox.Text) = "0" Then
            MainDataGridView.Columns(9).Visible = False
        Else
            MainDataGridView.Columns(9).Width = Val(WidthTotalTaxTextBox.Text)

        End If
        If Val(WidthTaxPerItemTextBox.Text) = "0" Then
            MainDataGridView.Columns(10).Visible = False
        Else
            MainDataGridView.Columns(10).Width = Val(WidthTaxPerItemTextBox.Text)
        End If
        If Val(WidthWithOutTaxAmtTextBox.Text) = "0" Then
            MainDataGridView.Columns(11).Visible = False
        Else
            MainDataGridView.Columns(11).Width = Val(WidthWithOutTaxAmtTextBox.Text)
        End If
        If Val(WidthWithTaxAmtTextBox.Text) = "0" Then
            MainDataGridView.Columns(12).Visible = False
        Else
            MainDataGridView.Columns(12).Width = Val(WidthWithTaxAmtTextBox.Text)
        End If
        If Val(WidthItemDiscountTextBox.Text) = "0" Then
            MainDataGridView.Columns(13).Visible = False
        Else
            MainDataGridView.Columns(13).Width = Val(WidthItemDiscountTextBox.Text)
        End If
        If Val(WidthWithOutTaxTotalTextBox.Text) = "0" Then
            MainDataGridView.Columns(14).Visible = False
        Else
            MainDataGridView.Columns(14).Width = Val(WidthWithOutTaxTotalTextBox.Text)
        End If
        If Val(WidthTotalAmtTextBox.Text) = "0" Then
            MainDataGridView.Columns(15).Visible = False
        Else
            MainDataGridView.Columns(15).Width = Val(WidthTotalAmtTextBox.Text)
        End If
        If Val(WidthProfitPerItemTextBox.Text) = "0" Then
            MainDataGridView.Columns(16).Visible = False
        Else
            MainDataGridView.Columns(16).Width = Val(WidthProfitPerItemTextBox.Text)
        End If

        ' Columns 33 and 34 are shown only when this Form1 setting reads exactly "Enable".
        If Form1.CusTxt04TextBox.Text = "Enable" Then
            MainDataGridView.Columns(33).Visible = True
            MainDataGridView.Columns(34).Visible = True
        Else
            MainDataGridView.Columns(33).Visible = False
            MainDataGridView.Columns(34).Visible = False
        End If
        SearchText2.Focus()

        ' The same setting locks both column 6 and column 5, so neither rate can be edited unless
        ' the text differs from "Cannot Edit".
        If EditSalesRateTextBox.Text = "Cannot Edit" Then
            MainDataGridView.Columns(6).ReadOnly = True
        Else
            MainDataGridView.Columns(6).ReadOnly = False
        End If

        If EditSalesRateTextBox.Text = "Cannot Edit" Then
            MainDataGridView.Columns(5).ReadOnly = True
        Else
            MainDataGridView.Columns(5).ReadOnly = False
        End If
        If BillDiscountTextBox.Text = "Enable" Then
            DiscountAmtCon.Enabled = True
        Else

            DiscountAmtCon.Enabled = False
        End If

        If ChaingingVoucherDateAndTimeTextBox.Text = "Enable" Then
            DatePicMain.Enabled = True
            TimePicMain.Enabled = True
        Else

            DatePicMain.Enabled = False
            TimePicMain.Enabled = False
        End If
        ' Stops the timer so the rebuild does not repeat on the next tick.
        RefreshTimer.Enabled = False

        '''User Detect
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Replace(Form1.UserLabel.Text, "'", "''") & "'and PerVoucher ='" & TittleHead.Text & "'"

        ' A blocked view permission shows a message and starts ViewPerTimer.
        If Form1.PerViewTextBox.Text = "Block" Then
            MsgBox("User Permission Denied")
            ViewPerTimer.Enabled = True
        End If

        ' Blocked price-display permissions hide the matching cost, wholesale or sales price
        ' column in the search grid.
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Replace(Form1.UserLabel.Text, "'", "''") & "'and PerVoucher ='Cost Price Display'"

        If Form1.PerViewTextBox.Text = "Block" Then
            SmartSerchGridView.Columns(2).Visible = False
        End If

        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Replace(Form1.UserLabel.Text, "'", "''") & "'and PerVoucher ='WholeSale Price Display'"

        If Form1.PerViewTextBox.Text = "Block" Then
            SmartSerchGridView.Columns(4).Visible = False
        End If
        Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Replace(Form1.UserLabel.Text, "'", "''") & "'and PerVoucher ='Sales Prise Display'"

        If Form1.PerViewTextBox.Text = "Block" Then
            SmartSerchGridView.Columns(3).Visible = False
        End If
        ' When one of these report or search forms is visible, the form opens its search panel and
        ' loads that form's voucher number through OkSearchBtn_Click. The checks run in order, so
        ' if several forms are visible each search runs and the last one applied wins.
        If AccRptSmart.Visible = True Then
            CheckBox1.Checked = True



            Panel8.Visible = True
            VcnoSearch.Text = AccRptSmart.VCNo.Text

            OkSearchBtn_Click(sender, e)

        End If
        If HeadReportFrm2.Visible = True Then
            CheckBox1.Checked = True



            Panel8.Visible = True
            VcnoSearch.Text = HeadReportFrm2.VCNo.Text

            OkSearchBtn_Click(sender, e)

        End If
        If MainRepoartFrm.Visible = True Then
            CheckBox1.Checked = True



            Panel8.Visible = True
            VcnoSearch.Text = MainRepoartFrm.VCNo.Text

            OkSearchBtn_Click(sender, e)

        End If
        If SearchFrm.Visible = True Then
            CheckBox1.Checked = True



            Panel8.Visible = True
            VcnoSearch.Text = SearchFrm.MPurInvTextBox.Text

            OkSearchBtn_Click(sender, e)

        End If
        If PdateFrm.Visible = True Then
            CheckBox1.Checked = True



            Panel8.Visible = True
            VcnoSearch.Text = PdateFrm.MPurInvTextBox.Text

            OkSearchBtn_Click(sender, e)

        End If

        ' Only the values "2" to "5" change the display format of the amount columns. For example,
        ' "3" shows 12.5 as 12.500. Any other value leaves the designer formats in place.
        If Form1.DecimalPlTextBox.Text = "2" Then

            MainDataGridView.Columns(5).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(6).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(7).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(8).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(9).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(10).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(11).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(12).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(13).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(14).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(15).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(16).DefaultCellStyle.Format = "N2"
            MainDataGridView.Columns(31).DefaultCellStyle.Format = "N2"


            SmartSerchGridView.Columns(2).DefaultCellStyle.Format = "N2"
            SmartSerchGridView.Columns(3).DefaultCellStyle.Format = "N2"
            SmartSerchGridView.Columns(4).DefaultCellStyle.Format = "N2"
            SmartSerchGridView.Columns(6).DefaultCellStyle.Format = "N2"
            SmartSerchGridView.Columns(7).DefaultCellStyle.Format = "N2"
            UnitConversionDataGridView.Columns(3).DefaultCellStyle.Format = "N2"
            UnitConversionDataGridView.Columns(4).DefaultCellStyle.Format = "N2"

        End If


        If Form1.DecimalPlTextBox.Text = "3" Then

            MainDataGridView.Columns(5).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(6).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(7).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(8).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(9).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(10).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(11).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(12).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(13).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(14).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(15).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(16).DefaultCellStyle.Format = "N3"
            MainDataGridView.Columns(31).DefaultCellStyle.Format = "N3"


            SmartSerchGridView.Columns(2).DefaultCellStyle.Format = "N3"
            SmartSerchGridView.Columns(3).DefaultCellStyle.Format = "N3"
            SmartSerchGridView.Columns(4).DefaultCellStyle.Format = "N3"
            SmartSerchGridView.Columns(6).DefaultCellStyle.Format = "N3"
            SmartSerchGridView.Columns(7).DefaultCellStyle.Format = "N3"
            UnitConversionDataGridView.Columns(3).DefaultCellStyle.Format = "N3"
            UnitConversionDataGridView.Columns(4).DefaultCellStyle.Format = "N3"

        End If


        If Form1.DecimalPlTextBox.Text = "4" Then

            MainDataGridView.Columns(5).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(6).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(7).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(8).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(9).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(10).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(11).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(12).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(13).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(14).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(15).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(16).DefaultCellStyle.Format = "N4"
            MainDataGridView.Columns(31).DefaultCellStyle.Format = "N4"


            SmartSerchGridView.Columns(2).DefaultCellStyle.Format = "N4"
            SmartSerchGridView.Columns(3).DefaultCellStyle.Format = "N4"
            SmartSerchGridView.Columns(4).DefaultCellStyle.Format = "N4"
            SmartSerchGridView.Columns(6).DefaultCellStyle.Format = "N4"
            SmartSerchGridView.Columns(7).DefaultCellStyle.Format = "N4"
            UnitConversionDataGridView.Columns(3).DefaultCellStyle.Format = "N4"
            UnitConversionDataGridView.Columns(4).DefaultCellStyle.Format = "N4"

        End If


        If Form1.DecimalPlTextBox.Text = "5" Then

            MainDataGridView.Columns(5).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(6).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(7).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(8).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(9).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(10).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(11).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(12).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(13).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(14).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(15).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(16).DefaultCellStyle.Format = "N5"
            MainDataGridView.Columns(31).DefaultCellStyle.Format = "N5"


            SmartSerchGridView.Columns(2).DefaultCellStyle.Format = "N5"
            SmartSerchGridView.Columns(3).DefaultCellStyle.Format = "N5"
            SmartSerchGridView.Columns(4).DefaultCellStyle.Format = "N5"
            SmartSerchGridView.Columns(6).DefaultCellStyle.Format = "N5"
            SmartSerchGridView.Columns(7).DefaultCellStyle.Format = "N5"
            UnitConversionDataGridView.Columns(3).DefaultCellStyle.Format = "N5"
            UnitConversionDataGridView.Columns(4).DefaultCellStyle.Format = "N5"

        End If

        ' Mixing Me.Text and TittleHead.Text is harmless here, because TittleHead was copied from
        ' the title above.
        If TittleHead.Text = "Sales" Or Me.Text = "Cash Memo" Or TittleHead.Text = "Sales Return" Or TittleHead.Text = "Delivery Note" Or TittleHead.Text = "Quotation" Or TittleHead.Text = "Sales Order" Then

            PricelistCombo.Enabled = True
            PricelistCombo.Text = "Retail"

        Else
            PricelistCombo.Enabled = False
            PricelistCombo.Text = "None"

        End If

    End Sub

    ''' <summary>
    ''' Walks the collection from the end, because disposing a control removes it from its parent's
    ''' Controls collection. A forward loop would skip every other control. The components container
    ''' is disposed afterwards.
    ''' </summary>
    Private Sub DisposeOldControls()
        For i As Integer = Controls.Count - 1 To 0 Step -1
            Controls(i).Dispose()
        Next
        If components IsNot Nothing Then components.Dispose()
    End Sub

    ''' <summary>
    ''' Runs each time the form is activated, so the net bill is refreshed whenever the user returns
    ''' to it.
    ''' </summary>
    Private Sub MainTransaction_Activated(sender As System.Object, e As System.EventArgs) Handles MyBase.Activated
        Dim SUM1 As String
        Dim SUM2 As String
        ' Sums column 4 over every ledger row. With no rows, both sums stay 0 and the extra amount
        ' is 0.
        Dim AddItem1 As String = 0
        Dim counter1 As Integer

        For counter1 = 0 To Me.LedgerMasterDataGridView1.RowCount - 1
            AddItem1 += Me.LedgerMasterDataGridView1.Rows(counter1).Cells(4).Value
        Next
        SUM1 = AddItem1

        Dim AddItem2 As String = 0
        Dim counter2 As Integer

        For counter2 = 0 To Me.LedgerMasterDataGridView1.RowCount - 1

            AddItem2 += Me.LedgerMasterDataGridView1.Rows(counter2).Cells(5).Value
        Next
        SUM2 = AddItem2

        ' Example: column 4 totals 150 and column 5 totals 40, so the extra amount is 110.
        ExtraAccBtn.Text = Val(SUM1) - Val(SUM2)

        ' Net bill = bill total + extra ledger amount + tax - bill discount. For example, 1000 +
        ' 110 + 50 - 20 = 1140. Val treats empty boxes as 0.
        BillAmountNet.Text = Val(TotalBillAmt.Text) + Val(ExtraAccBtn.Text) + Val(TotalTaxTxt.Text) - Val(PurBillDiscountTextBox.Text)

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Only Yes closes the form; No and Cancel leave it open and unchanged.
        Select Case MsgBox("Do You Want To Close This Voucher ?", MsgBoxStyle.YesNoCancel, "Message")

            Case MsgBoxResult.Yes
                ' The timers are disabled first so none of their Tick handlers runs while the form
                ' is closing.
                inwordsseperatetimer.Enabled = False
                RefreshTimer.Enabled = False
                SavingTimer.Enabled = False
                ViewPerTimer.Enabled = False
                EnterTimer.Enabled = False
                negstkchk.Enabled = False


                Me.Close()

            Case MsgBoxResult.Cancel

            Case MsgBoxResult.No

                Exit Sub
        End Select
    End Sub

    Private Sub Button6_Click_1(sender As System.Object, e As System.EventArgs) Handles Button6.Click

        ' Each click toggles the item panel between shown and hidden.
        If ItemPannel.Visible = False Then
            ItemPannel.Visible = True

        Else
            ItemPannel.Visible = False
        End If
    End Sub

End Class
