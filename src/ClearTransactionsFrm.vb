' Loads six tables of one shared typed dataset through their table adapters when the form opens,
' then on request deletes every listed row and writes the deletions back to the database. The load
' handler has to run first, because it points each adapter at the connection string taken from the
' loading form and fills the tables that the grids show. The button handler first checks the text
' box against a fixed string and asks the user to confirm. It then removes rows through each grid
' and commits and updates each table in turn, and finally ends the application.
Imports System.Data.SqlClient
Partial Public Class ClearTransactionsFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds every table filled on load; all adapters and binding sources below read from it and
    ''' write to it.
    ''' </summary>
    Friend WithEvents RPDataDataSet As RetailPlus.RPDataDataSet
    Friend WithEvents MainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainTableAdapter
    Friend WithEvents TableAdapterManager As RetailPlus.RPDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MainDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MainSingleTableAdapter As RetailPlus.RPDataDataSetTableAdapters.MainSingleTableAdapter
    Friend WithEvents MainSingleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MainSingleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LedgerMasterTableAdapter As RetailPlus.RPDataDataSetTableAdapters.LedgerMasterTableAdapter
    Friend WithEvents LedgerMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerMasterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PmtRcptSingleTableAdapter As RetailPlus.RPDataDataSetTableAdapters.PmtRcptSingleTableAdapter
    Friend WithEvents PmtRcptSingleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PmrRcptMainTableAdapter As RetailPlus.RPDataDataSetTableAdapters.PmrRcptMainTableAdapter
    Friend WithEvents PmtRcptSingleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PmrRcptMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PmrRcptMainDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Its text is compared with a fixed string before any rows are cleared.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents BVSettlementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BVSettlementTableAdapter As RetailPlus.RPDataDataSetTableAdapters.BVSettlementTableAdapter
    Friend WithEvents BVSettlementDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn209 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn210 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn211 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn212 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn213 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn214 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Commits pending control edits and the current binding-source edit, then sends all dataset
    ''' changes through the adapter manager.
    ''' </summary>
    Private Sub MainBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.MainBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub ClearTransactionsFrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Sets the current user's regional short date format to day/month/year before any data is
        ' loaded.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Each adapter gets the same connection string; this must happen before the fills below,
        ' or they would use their default connection.
        Me.BVSettlementTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.PmrRcptMainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.PmtRcptSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.LedgerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.BVSettlementTableAdapter.Fill(Me.RPDataDataSet.BVSettlement)
        Me.PmrRcptMainTableAdapter.Fill(Me.RPDataDataSet.PmrRcptMain)
        Me.PmtRcptSingleTableAdapter.Fill(Me.RPDataDataSet.PmtRcptSingle)
        Me.LedgerMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerMaster)
        Me.MainSingleTableAdapter.Fill(Me.RPDataDataSet.MainSingle)
        Me.MainTableAdapter.Fill(Me.RPDataDataSet.Main)

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "83tsU" Then
            ' Only Yes clears data; Cancel and No fall through and leave everything unchanged.
            Select Case MsgBox("Do You Want To Clear All Transactions ?", vbYesNoCancel, "Message")
                Case vbYes
                    Me.Cursor = Cursors.WaitCursor
                    ' Index 0 is removed each time because every removal shifts the remaining rows
                    ' up. With Count 6 (five data rows plus the trailing new-row entry), the loop
                    ' runs from 0 to 4, removing five rows and keeping the last entry. With Count
                    ' 1 the range 0 to -1 runs no iterations.
                    For IntCntr = 0 To MainDataGridView.Rows.Count - 2
                        MainDataGridView.Rows.RemoveAt(0)
                    Next
                    For IntCntr = 0 To MainSingleDataGridView.Rows.Count - 2
                        MainSingleDataGridView.Rows.RemoveAt(0)
                    Next
                    For IntCntr = 0 To LedgerMasterDataGridView.Rows.Count - 2
                        LedgerMasterDataGridView.Rows.RemoveAt(0)
                    Next
                    For IntCntr = 0 To PmtRcptSingleDataGridView.Rows.Count - 2
                        PmtRcptSingleDataGridView.Rows.RemoveAt(0)
                    Next
                    For IntCntr = 0 To PmrRcptMainDataGridView.Rows.Count - 2
                        PmrRcptMainDataGridView.Rows.RemoveAt(0)
                    Next
                    For IntCntr = 0 To BVSettlementDataGridView.Rows.Count - 2
                        BVSettlementDataGridView.Rows.RemoveAt(0)
                    Next


                    ' Validate and EndEdit commit any pending edit before Update sends the deleted
                    ' rows for this table to the database; each table below repeats this sequence
                    ' in the order shown.
                    Me.Validate()
                    Me.PmrRcptMainBindingSource.EndEdit()
                    Me.PmrRcptMainTableAdapter.Update(Me.RPDataDataSet)

                    Me.Validate()
                    Me.PmtRcptSingleBindingSource.EndEdit()
                    Me.PmtRcptSingleTableAdapter.Update(Me.RPDataDataSet)

                    Me.Validate()
                    Me.LedgerMasterBindingSource.EndEdit()
                    Me.LedgerMasterTableAdapter.Update(Me.RPDataDataSet)

                    Me.Validate()
                    Me.MainBindingSource.EndEdit()
                    ' Main is saved through the manager's UpdateAll, which takes the whole
                    ' dataset, rather than through its own adapter.
                    Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

                    Me.Validate()
                    Me.MainSingleBindingSource.EndEdit()
                    Me.MainSingleTableAdapter.Update(Me.RPDataDataSet)

                    Me.Validate()
                    Me.BVSettlementBindingSource.EndEdit()
                    Me.BVSettlementTableAdapter.Update(Me.RPDataDataSet)
                    ' End stops the application at once, so the user has to start it again to see
                    ' the emptied tables, as the message says.
                    Me.Cursor = Cursors.Default
                    MsgBox("Successfully Cleared, Please Re-Open")
                    End


                Case vbCancel
                Case vbNo
            End Select

        Else
            ' Shown when the text does not match; the button pressed in reply is not read, and
            ' nothing is cleared.
            MsgBox("Captcha Error", vbYesNo, "Message")
        End If


    End Sub

End Class
