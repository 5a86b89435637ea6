' Declares the grid columns and a text box that the form uses, and saves pending edits back to the
' database when the navigator's save button is clicked. Saving runs in three steps: validate the
' focused control, commit the current row in the binding source, then send every changed table
' through the table adapter manager. The order matters because a value still being typed reaches
' its row only after validation and EndEdit have run, so UpdateAll would otherwise miss it.
Partial Public Class MainTransaction
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods attach to these column fields with Handles clauses, and Friend makes
    ''' them reachable from any code in the same assembly. Each field only refers to a grid column
    ''' object; the row values live in the bound data, not in these fields.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As DataGridViewTextBoxColumn
    Friend WithEvents MDate As DataGridViewTextBoxColumn
    Friend WithEvents MTime As DataGridViewTextBoxColumn
    Friend WithEvents MPurInv As DataGridViewTextBoxColumn
    Friend WithEvents MVoucherMode As DataGridViewTextBoxColumn
    Friend WithEvents MRefrence As DataGridViewTextBoxColumn
    Friend WithEvents MParty As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As DataGridViewTextBoxColumn
    Friend WithEvents MUser As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents MMode As DataGridViewTextBoxColumn
    Friend WithEvents MMOP As DataGridViewTextBoxColumn
    Friend WithEvents MCusTxt01 As DataGridViewTextBoxColumn
    Friend WithEvents MUnitPriceWithOutTax As DataGridViewTextBoxColumn
    Friend WithEvents MNarration As DataGridViewTextBoxColumn
    Friend WithEvents MBatchNo As DataGridViewTextBoxColumn
    Friend WithEvents MCusDt01 As DataGridViewTextBoxColumn
    Friend WithEvents MMRP As DataGridViewTextBoxColumn
    Friend WithEvents MTaxNo As DataGridViewTextBoxColumn
    Friend WithEvents MRack As DataGridViewTextBoxColumn
    Friend WithEvents MManufactureerer As DataGridViewTextBoxColumn
    Friend WithEvents MDiscTotal As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As DataGridViewTextBoxColumn
    Friend WithEvents MSCashPayment As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn136 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn137 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn140 As DataGridViewTextBoxColumn
    Friend WithEvents MSTaxNo As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn141 As DataGridViewTextBoxColumn
    Friend WithEvents MSSGrossAmt As DataGridViewTextBoxColumn
    Friend WithEvents MSSDiscountAmt As DataGridViewTextBoxColumn
    Friend WithEvents MSSTaxableAmt As DataGridViewTextBoxColumn
    Friend WithEvents MSSTaxAmt As DataGridViewTextBoxColumn
    Friend WithEvents MSSNetAmt As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn138 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn139 As DataGridViewTextBoxColumn
    Friend WithEvents MSDiscountPer As DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is the only field here that is a plain text box rather than a grid column, so it edits
    ''' one value outside the grids.
    ''' </summary>
    Friend WithEvents MSDiscountPerTextBox As TextBox

    ''' <summary>
    ''' Runs only for the navigator's save button, so edits are written to the database only when
    ''' the user asks for it.
    ''' </summary>
    Private Sub MainBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles MainBindingNavigatorSaveItem.Click
        ' Raises the validation events of the control that has focus, which pushes its typed text
        ' into the bound field before the row is committed.
        Me.Validate()
        ' Commits the pending edit of the current item into its DataRow, marking it Added or
        ' Modified so that UpdateAll picks it up.
        Me.MainBindingSource.EndEdit()
        ' Sends inserts, updates and deletes for each table that has an adapter. No exception is
        ' caught here, so a database error leaves this handler and reaches the caller.
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub
End Class
