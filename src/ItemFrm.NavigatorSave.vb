' Saves pending item edits when the navigator's save button is clicked: it validates, commits the
' current row, then writes every changed table.
Imports System.IO.Ports
Imports System.Drawing.Bitmap
Partial Public Class ItemFrm
    Inherits System.Windows.Forms.Form

    Private Sub ItemMasterBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemMasterBindingNavigatorSaveItem.Click
        Me.Validate()
        ' This must run before UpdateAll, or the row being edited stays uncommitted in the dataset
        ' and is not saved.
        Me.ItemMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub
End Class
