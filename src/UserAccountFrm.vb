' Builds one new user and its permission rows from two text boxes and a combo box, writing each
' value through the bound grids rather than straight into data rows. State is shared with Form1:
' its UserLabel names the signed-in user, and its UserPermissionsBindingSource and PerNewTextBox
' decide whether this screen may create anything at all. Data moves in a fixed order: AddNew and
' grid cell writes, EndEdit to commit the pending rows into RPDataDataSet, a pass that copies the
' creator's "Block" flags onto the new rows, then the table adapters save to the database. After a
' save that raises no exception, DisposeOldControls and InitializeComponent tear down and rebuild
' the control tree, and the load handler runs again, so the next entry starts on freshly created
' controls.
Partial Public Class UserAccountFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates one staff account from the form's inputs. It first checks that both text boxes are
    ''' filled and that the signed-in user is not blocked for this screen. It then adds one
    ''' UserSingle row and 57 UserPermissions rows, every flag set to "Allow" except those the
    ''' signed-in user has as "Block", saves both tables, and rebuilds the form so it is empty for
    ''' the next entry. A rejected attempt returns before any row is added, so the data set is left
    ''' untouched.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Only an exactly empty string fails this test, so a name made of spaces passes. The combo
        ' box is not checked at all, so ComboBox1.Text may reach the new row empty. Or evaluates
        ' both sides, which costs nothing here because reading Text has no side effect.
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            ' Nothing has been filtered or added on this path, so the handler ends after the
            ' message and the form keeps what was typed.
            MsgBox("Please Fill Compleatly")
        Else
            ' Narrows Form1's own permission list to the signed-in user's row for the voucher that
            ' HeddNameLabel names, so the New flag read next belongs to this screen. Single quotes
            ' are doubled because the filter is a DataColumn expression, where a quote ends a
            ' string literal: the name O'Neil is written as 'O''Neil'. The filter is set on
            ' Form1's binding source, not this form's, and it stays in place on every path out of
            ' this handler.
            Form1.UserPermissionsBindingSource.Filter = "UserName = '" & Form1.UserLabel.Text.Replace("'", "''") & "'and PerVoucher ='" & HeddNameLabel.Text.Replace("'", "''") & "'"
            ' Only the exact text "Block" rejects the attempt. The text box is read straight after
            ' the filter is applied, so any other value, including an empty text box, lets the
            ' creation go on.
            If Form1.PerNewTextBox.Text = "Block" Then
                ' The user gets only this message; no row is added, and Form1's filter from above
                ' remains set.
                MsgBox("User Permission Denied")
                Exit Sub
            End If
            ' AddNew creates a pending row in the UserSingle binding source and moves its position
            ' there. The bound grid's CurrentRow follows that position, which is why the three
            ' cell writes below land on the new row. The row is not yet part of the table; it is
            ' committed only by the EndEdit just before the save.
            UserSingleBindingSource.AddNew()
            ' Cell 0 of this grid is left unset. The name, the second text box and the combo box
            ' text go into cells 1 to 3 in the grid's column order, so reordering the grid's
            ' columns would change which field each value lands in.
            UserSingleDataGridView.CurrentRow.Cells(1).Value = TextBox1.Text
            UserSingleDataGridView.CurrentRow.Cells(2).Value = TextBox2.Text
            UserSingleDataGridView.CurrentRow.Cells(3).Value = ComboBox1.Text
            ' Adding to the permissions binding source does not end the UserSingle row's edit,
            ' because the two binding sources keep separate positions. That row is still pending
            ' while all 57 permission rows are built.
            UserPermissionsBindingSource.AddNew()
            ' Cell 0 of every permission row gets the same TextBox1 text as the user row. The
            ' block-copy pass after the last row finds the new rows by comparing their UserName to
            ' TextBox1.Text, so any change to this value, such as trimming it, has to be made in
            ' both places.
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            ' Cell 1 holds the voucher name. The copy pass compares it whole against the
            ' PerVoucher of the signed-in user's rows; a name spelled differently from the
            ' creator's rows gets no blocks copied and keeps all seven flags at "Allow".
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Purchase"
            ' All seven flag cells get "Allow" here. The flags the signed-in user has as "Block" are
            ' set to "Block" after the last row, so no right he lacks is granted.
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            ' Every following block repeats the same nine cell writes with only the name in cell 1
            ' changed. The full list is 57 names, giving 57 rows × 7 flags = 399 values per new
            ' user, each "Allow" until the signed-in user's blocks are copied after the last row.
            UserPermissionsBindingSource.AddNew()
            ' The AddNew just above ends the edit of the "Purchase" row, committing it to the
            ' UserPermissions table as an Added row, and starts this one. Each later AddNew does
            ' the same for the row before it, so after 57 AddNew calls, 56 rows are committed and
            ' the last one is still pending.
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            ' Each block adds exactly one row. Adding or removing a block changes the per-user
            ' count from 57, and the copy pass needs no matching change because it pairs rows by
            ' name, not by position.
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Sales"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            ' These two rows are separate from "Sales". The copy pass matches names whole, so a
            ' block on the creator's "Sales" row is not carried over to "Sales POS Touch" or
            ' "Sales POS Barcode".
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Sales POS Touch"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Sales POS Barcode"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Purchase Return"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Payment"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Purchase Order"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Opening Stock"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            ' Parentheses and spacing are part of the name: "Stock Adjustment(Stock IN)" here and
            ' "Stock Adjust (In) Report" further down are different strings, and each must appear
            ' exactly so in the creator's rows for a block to be copied.
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment(Stock IN)"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"
            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Stock Adjustment(Stock Out)"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Sales Return"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Sales Order"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Quotation"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Delivery Note"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            ' "Recipt Note" here and "Receipt" two blocks down are two distinct rows. The spelling
            ' stays as written because the copy pass compares it character for character with the
            ' creator's PerVoucher.
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Recipt Note"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Receipt"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Contra"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Sales Enquiry"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            ' Every name in this list is distinct. If two blocks shared a name, the new user would
            ' get two rows for that voucher, and the copy pass would apply the creator's blocks to
            ' both.
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Debit Note"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Credit Note"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Journal"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "JobCard"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            ' A row's place in this list means nothing to the copy pass, which tells rows apart
            ' only by the text in cell 1.
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Item Head"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Category Head"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Unit Head"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Supplier Head"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Customer Head"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Employee Head"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Income Head"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Expense Head"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Cash Head"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Bank Head"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            ' Report rows carry names of their own: the copy pass treats "Sales Report" and
            ' "Sales" as unrelated, so a creator blocked only on "Sales" still gives the new user
            ' "Allow" on every "Sales Report" flag.
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Account Head Report"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Stock Report"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Sales Report"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Purchase Report"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Sales Return Report"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Purchase Return Report"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"
            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Opening Stock Report"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Purchase Order Report"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Stock Adjust (In) Report"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Stock Adjust (Out) Report"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Quotation Report"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Delivery Note Report"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Recipt Note Report"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Sales Order Report"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Account Review"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Sales Profit Analysis"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Item History"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Application Settings"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            ' This row is written like every other, so the new account starts with the same
            ' values for user accounts as for everything else: "Allow" less the creator's blocks.
            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "User Accounts"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Price Updator"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Net Profit Analysis"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Dash Board"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            ' The three price-display rows are written the same way as voucher rows, with all
            ' seven flags set to "Allow" and the creator's blocks copied after the last row.
            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Cost Price Display"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "WholeSale Price Display"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"

            UserPermissionsBindingSource.AddNew()
            UserPermissionsDataGridView.CurrentRow.Cells(0).Value = TextBox1.Text
            ' This is the last row in the list. No later AddNew commits it, which is why EndEdit
            ' on the permissions binding source follows these cell writes.
            UserPermissionsDataGridView.CurrentRow.Cells(1).Value = "Sales Prise Display"
            UserPermissionsDataGridView.CurrentRow.Cells(2).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(3).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(4).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(5).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(6).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(7).Value = "Allow"
            UserPermissionsDataGridView.CurrentRow.Cells(8).Value = "Allow"
            ' Validate runs validation for the control that has focus, so that control's value is
            ' handled before EndEdit commits the rows.
            Me.Validate()
            ' Commits the still-pending "Sales Prise Display" row. Without this call that row
            ' would not yet be in UserPermissions.Rows, the copy pass would skip it, and it would
            ' not be among the rows sent to the database.
            Me.UserPermissionsBindingSource.EndEdit()
            ' The new user gets no right the signed-in user lacks: every flag that is "Block" on one
            ' of his rows becomes "Block" on the new user's row for the same voucher. The rows are
            ' walked one by one: a Select here would leave an index by which the new rows are then
            ' saved, out of the order above.
            For Each own As DataRow In Me.RPDataDataSet.UserPermissions.Rows
                ' Picks the signed-in user's rows by comparing the raw UserName with
                ' Form1.UserLabel.Text; no quote doubling is needed because this is a plain string
                ' comparison, not a filter expression. Only rows already loaded into
                ' RPDataDataSet.UserPermissions are seen, so if the creator has no rows there,
                ' nothing is blocked.
                If own("UserName").ToString() = Form1.UserLabel.Text Then
                    ' The whole table is walked again for each of the creator's rows. With 10
                    ' users of 57 rows each plus the 57 new rows, the table holds 627 rows, and
                    ' the creator's 57 rows give 57 × 627 = 35,739 inner checks. Only row values
                    ' change here, not the row collection, so neither For Each is disturbed.
                    For Each added As DataRow In Me.RPDataDataSet.UserPermissions.Rows
                        ' Three tests pick the target. RowState Added keeps out rows already
                        ' stored for the same name, the UserName test limits the match to the new
                        ' user, and the PerVoucher test pairs each row with the creator's row for
                        ' the same voucher.
                        If added.RowState = DataRowState.Added AndAlso added("UserName").ToString() = TextBox1.Text AndAlso added("PerVoucher").ToString() = own("PerVoucher").ToString() Then
                            ' The seven flag columns are named here rather than taken by position,
                            ' so this pass does not depend on the grid cell order used when the
                            ' rows were written.
                            For Each flag As String In {"PerView", "PerNew", "PerEdit", "PerDelete", "PerDateEdit", "PerPrint", "PerSettings"}
                                ' A flag is only ever set to "Block", never back to "Allow", so if
                                ' the creator has two rows with the same voucher name, a block on
                                ' either one wins. Example: the creator's "Sales" row has
                                ' PerDelete "Block" and PerPrint "Allow"; the new user's "Sales"
                                ' row ends with PerDelete "Block", PerPrint still "Allow", and its
                                ' other five flags unchanged.
                                If own(flag).ToString() = "Block" Then added(flag) = "Block"
                            Next
                        End If
                    Next
                End If
            Next


            Me.Validate()
            ' Commits the UserSingle row that has been pending since the first AddNew. Until this
            ' call the row is not in the table, so the adapter below would find nothing to insert.
            Me.UserSingleBindingSource.EndEdit()
            ' A failed user save discards the unsaved rows of this attempt and is raised again.
            ' An exception from either save leaves the handler before the success message and
            ' before the form is reset, so the entered values stay on screen.
            Try
                ' Saves only the UserSingle table of the data set. A successful Update accepts the
                ' rows it stored, so they leave the Added state and UpdateAll below does not
                ' insert the same user a second time.
                Me.UserSingleTableAdapter.Update(Me.RPDataDataSet)
            Catch
                ' RejectChanges works on the whole data set, not only on this attempt's rows.
                ' Every Added row in every table is removed, including the user row and the 57
                ' permission rows, and any other unsaved edit in RPDataDataSet is rolled back as
                ' well.
                Me.RPDataDataSet.RejectChanges()
                ' A bare Throw raises the same exception again and keeps its stack trace, so the
                ' caller sees the adapter's own error.
                Throw
            End Try
            ' UpdateAll sends the pending changes in RPDataDataSet to the database through the
            ' adapters the manager holds. The user row is saved before the permissions, so a
            ' failed user save stores no permission rows.
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
            ' Reached only when both saves have returned without an exception.
            MsgBox("Successfully Created")
            ' The old controls are disposed first because Controls.Clear only removes controls
            ' from the form and does not dispose them, so their window handles would otherwise
            ' stay allocated.
            DisposeOldControls()
            ' The disposals have already taken each child out of the collection, so Clear finds it
            ' empty here. It makes sure InitializeComponent starts with no child controls.
            Me.Controls.Clear()
            ' Runs the designer setup again, creating new controls and assigning them to the
            ' form's fields. Assigning a WithEvents field moves its Handles wiring to the new
            ' object, so the new Button3 still raises this handler.
            Me.InitializeComponent()
            ' InitializeComponent does not raise the Load event, so the load handler is called
            ' directly to repeat its work on the new controls. The click's EventArgs is passed for
            ' both parameters, so the sender it receives is not the form.
            UserAccountFrm_Load(e, e)
            ' RectangleShape2 is one of the newly created shapes. It is stretched to the form's
            ' current Width and Height and moved to the top-left corner of its container, so a
            ' resize made before the click carries over to it.
            RectangleShape2.Width = Me.Width
            RectangleShape2.Height = Me.Height
            RectangleShape2.Left = 0
            RectangleShape2.Top = 0
            ' Button6 and the cursor are set after the load handler, so these values stand even if
            ' that handler set them differently.
            Button6.Enabled = True
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Frees every child control and the designer's component container before the form rebuilds
    ''' itself; the save path calls it just before Controls.Clear and InitializeComponent.
    ''' </summary>
    Private Sub DisposeOldControls()
        ' Walks from the last index down because disposing a child also removes it from Controls,
        ' which shifts later items down by one. With three controls A, B and C, a forward loop
        ' would dispose A at index 0, then find C at index 1 and skip B; counting down, each index
        ' is still valid when it is reached. On an empty collection the range runs from -1 to 0
        ' and the body never runs.
        For i As Integer = Controls.Count - 1 To 0 Step -1
            ' Disposing a container control also disposes the controls inside it, so only the
            ' form's direct children need to be visited.
            Controls(i).Dispose()
        Next
        ' components is the designer's container for non-visual items and is Nothing when the
        ' designer added none, hence the check before Dispose.
        If components IsNot Nothing Then components.Dispose()
    End Sub

End Class
