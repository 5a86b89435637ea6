''' <summary>
''' Upgrades the schema of the database whose connection string is held in LoadingFrm.DataLinkFilal,
''' adding tables and columns and rewriting one mode value, behind a text-box gate. Button1 checks
''' the gate, adds one column through the myConnection field, and then starts a fixed chain of
''' handlers. Each handler runs one statement on its own new connection and then calls the next,
''' until DiscPerSingle_Click closes this form and opens UpdateDB modally. Every step swallows its
''' own failure and moves on, so a step whose change is already present just falls through and the
''' chain can be run again. Each step is also wired to its own button, so clicking one runs that
''' step and every step after it, while a separate handler, shown only under a second gate, drops
''' columns from several master tables.
''' </summary>
Public Class UpdateDBcreate
    Dim provider As String
    Dim dataFile As String
    Dim connString As String
    ''' <summary>
    ''' Only Button1_Click uses this connection; it is opened and closed within one click, so a
    ''' later click can open it again.
    ''' </summary>
    Dim myConnection As New System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Entry point of the upgrade. The whole chain runs synchronously inside this handler, so the
    ''' form stays busy until the last link and the UpdateDB dialog it opens have returned.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The gate is an exact comparison with a fixed string; any other text, including an empty
        ' box, shows the message and changes nothing.
        If TextBox1.Text = "83tsU" Then
            ' The wait cursor stays on through the chain and is reset only in MSTx_Click and
            ' DiscPerSingle_Click.
            Me.Cursor = Cursors.WaitCursor
            ' Set the connection path and database file name
            connString = LoadingFrm.DataLinkFilal.Text
            myConnection.ConnectionString = connString
            ' Opening is outside the Try, so a bad connection string or missing file raises out of
            ' this handler before any schema change or chained step runs.
            myConnection.Open()
            '' Existing data types are not to be changed.
            Dim qry As String = "ALTER TABLE LedgerNamesMaster ADD COLUMN [LedgerType2] TEXT(50)"
            Dim cmd As New System.Data.OleDb.OleDbCommand(qry, myConnection)
            ' Only execution is guarded; a failure such as the column already existing is
            ' swallowed, which lets this step be repeated.
            Try
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Catch ex As Exception
            End Try
            ' Closed before the chain starts, because every later step opens its own connection to
            ' the same database.
            myConnection.Close()

            ' Starts the chain; from here each handler calls the next one in a fixed order.
            TBBtn_Click(sender, e)
        Else
            ' The reply to this box is not read; either button just returns to the form.
            MsgBox("Captcha Error", MsgBoxStyle.YesNo, "Message")
        End If
    End Sub

    ''' <summary>
    ''' First link: creates table TB with an ID that numbers rows 1, 2, 3 and so on as its primary
    ''' key, plus a text column and three currency columns.
    ''' </summary>
    Private Sub TBBtn_Click(sender As System.Object, e As System.EventArgs) Handles TBBtn.Click
        ' Any error, for example the table already existing or the open failing, jumps to L0, so
        ' the chain still continues.
        On Error GoTo L0
        ' Each step builds its own connection from the same string with Persist Security Info=True
        ' appended.
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "CREATE TABLE TB (ID int IDENTITY(1,1) PRIMARY KEY, Particulars CHAR, Debit CURRENCY, Credit CURRENCY, Total CURRENCY);"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
' Reached after success and after an error; Close on an already closed connection does nothing,
' and the Nothing test covers a failure while creating it.
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        ReOrd_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Adds ReOrder to ItemMaster as 50-character text; if the column exists, only this statement
    ''' is skipped.
    ''' </summary>
    Private Sub ReOrd_Click(sender As System.Object, e As System.EventArgs) Handles ReOrd.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [ItemMaster] ADD COLUMN [ReOrder] TEXT(50);"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        PrefixSuffics_Click(sender, e)
    End Sub

    Private Sub UpdateDBcreate_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' One statement adds both Prefix and Suffix to MainLastINV; whether it succeeds or fails, the
    ''' chain goes on to VCInv_Click.
    ''' </summary>
    Private Sub PrefixSuffics_Click(sender As System.Object, e As System.EventArgs) Handles PrefixSuffics.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [MainLastINV] ADD COLUMN [Prefix] TEXT(50), [Suffix] TEXT(50);"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        VCInv_Click(sender, e)
    End Sub

    ''' <summary>
    ''' VCInv_Click and PrintVcNo_Click each add one text column to MainLastINV as separate steps,
    ''' so a failure of one does not stop the other.
    ''' </summary>
    Private Sub VCInv_Click(sender As System.Object, e As System.EventArgs) Handles VCInv.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [MainLastINV] ADD COLUMN [VcNoTittle] TEXT(50);"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        PrintVcNo_Click(sender, e)
    End Sub

    Private Sub PrintVcNo_Click(sender As System.Object, e As System.EventArgs) Handles PrintVcNo.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [MainLastINV] ADD COLUMN [PrintVcNo] TEXT(50);"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        BillWiseSettleTbl_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Adds five settlement columns to LedgerMaster in one statement, mixing text, NUMBER and
    ''' CURRENCY types.
    ''' </summary>
    Private Sub BillWiseSettleTbl_Click(sender As System.Object, e As System.EventArgs) Handles BillWiseSettleTbl.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [LedgerMaster] ADD COLUMN [SetVoucher] TEXT(50), [SetVcNo] Number, [SettledAmt] CURRENCY, [BalanceAmt] CURRENCY, [SettleStaus] TEXT(50) ;"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        SettlementBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Creates BVSettlement with the same auto-numbered key pattern as TB. This step runs whether
    ''' or not the LedgerMaster columns before it were added.
    ''' </summary>
    Private Sub SettlementBtn_Click(sender As System.Object, e As System.EventArgs) Handles SettlementBtn.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "CREATE TABLE BVSettlement (ID int IDENTITY(1,1) PRIMARY KEY, SetVc CHAR, SetVcNo NUMBER, VcTyped CHAR, VcNo NUMBER, Party CHAR, Amount CURRENCY);"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        TaxTbl_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Adds a tax-number text column to LedgerNamesMaster; the next two steps add matching columns
    ''' to Main and MainSingle.
    ''' </summary>
    Private Sub TaxTbl_Click(sender As System.Object, e As System.EventArgs) Handles TaxTbl.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [LedgerNamesMaster] ADD COLUMN [LedTaxNo] TEXT(50);"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        TxtblMain_Click(sender, e)
    End Sub

    Private Sub TxtblMain_Click(sender As System.Object, e As System.EventArgs) Handles TxtblMain.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [Main] ADD COLUMN [MTaxNo] TEXT(50);"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        TxtblMS_Click(sender, e)
    End Sub

    Private Sub TxtblMS_Click(sender As System.Object, e As System.EventArgs) Handles TxtblMS.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [MainSingle] ADD COLUMN [MSTaxNo] TEXT(50);"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        GoodsBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Unlike the schema steps, this one rewrites data: every row in Main and in ItemMaster whose
    ''' mode is "Sales" is set to "Goods". A row with MMode "Sales" becomes "Goods", a row already
    ''' "Goods" is untouched, and a second run updates zero rows.
    ''' </summary>
    Private Sub GoodsBtn_Click(sender As System.Object, e As System.EventArgs) Handles GoodsBtn.Click
        ' ''''''''''''''''''''''''''''''''''''''''''''''''main start''''''''''''''''''''''''''''
        Dim a As String = "Goods"
        Dim b As String = "Sales"
        Dim connection = New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")

        ' OLE DB binds parameters by position, not by name, so the first value added fills @a (the
        ' new value) and the second fills @b (the WHERE value). Both being named MMode does not
        ' matter, and swapping the two AddWithValue lines would turn Goods rows into Sales
        ' instead.
        Dim command5 = New System.Data.OleDb.OleDbCommand("Update Main Set MMode=@a where MMode=@b", connection)
        Try
            connection.Open()
            command5.Parameters.AddWithValue("MMode", a)
            command5.Parameters.AddWithValue("MMode", b)
            ' The row count is not used; errors are swallowed, so nothing shows whether any rows
            ' changed.
            Dim MainUpdate As Integer = command5.ExecuteNonQuery
        Catch
        End Try
        ' Close sits outside the Try, so the connection is closed even after a swallowed error.
        connection.Close()

        '''''''''''''''''''''''''''''''''''''main end''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''item start''''''''''''''''''''''''''''''''''

        Dim connection2 = New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")

        ' Same positional binding for ItemMaster. Its own Try means a failed Main update does not
        ' stop this one.
        Dim command6 = New System.Data.OleDb.OleDbCommand("Update ItemMaster Set ItemMode=@a where ItemMode=@b", connection2)
        Try
            connection2.Open()
            command6.Parameters.AddWithValue("ItemMode", a)
            command6.Parameters.AddWithValue("ItemMode", b)
            Dim ItemUpdate As Integer = command6.ExecuteNonQuery
        Catch
        End Try
        connection2.Close()

        '''''''''''''''''''''''''''''''''''''''''''''''''item end''''''''''''''''''''''''''''''''''

        LineDesc_Click(sender, e)
    End Sub

    ''' <summary>
    ''' MLineDescription is added as MEMO, the long-text type, rather than 50-character text like
    ''' most added columns.
    ''' </summary>
    Private Sub LineDesc_Click(sender As System.Object, e As System.EventArgs) Handles LineDesc.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [Main] ADD COLUMN [MLineDescription] MEMO;"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        mrponmain_Click(sender, e)
    End Sub

    Private Sub mrponmain_Click(sender As System.Object, e As System.EventArgs) Handles mrponmain.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [Main] ADD COLUMN [MMRP] CURRENCY;"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        DiscTot_Click(sender, e)
    End Sub

    Private Sub DiscTot_Click(sender As System.Object, e As System.EventArgs) Handles DiscTot.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [Main] ADD COLUMN [MDiscTotal] CURRENCY;"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        MSTx_Click(sender, e)
    End Sub

    Private Sub MSTx_Click(sender As System.Object, e As System.EventArgs) Handles MSTx.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [MainSingle] ADD COLUMN [MSSGrossAmt] CURRENCY, [MSSDiscountAmt] CURRENCY, [MSSTaxableAmt] CURRENCY, [MSSTaxAmt] CURRENCY, [MSSNetAmt] CURRENCY;"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        ' The cursor is reset here as well as at the end of the chain.
        Me.Cursor = Cursors.Default
        ' The chain continues into PartyDiscPer_Click, which is defined further down.
        PartyDiscPer_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Not part of the chain: runs only from its own button, which is visible only under the second
    ''' gate. It drops column lists from eight tables in turn, each in its own block, so a failed
    ''' statement skips only that table's drop before moving to the next label.
    ''' </summary>
    Private Sub DelItemMaster_Click(sender As System.Object, e As System.EventArgs) Handles DelItemMaster.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [ItemMaster] DROP COLUMN [ItemCusDate03],[ItemCusDate02],[ItemCusDate01],[ItemCusCorrency05],[ItemCusCorrency04],[ItemCusCorrency03],[ItemCusCorrency02],[ItemCusTxt06],[ItemCusTxt05],[ItemCusTxt04],[ItemCusTxt03],[ItemCusTxt02];"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        ' On Error GoTo -1 clears the active error so the new handler takes effect; without it, a
        ' second failure while still handling the first would raise out of the method instead of
        ' jumping to L1.
        On Error GoTo -1
        On Error GoTo L1
        If vcon3 IsNot Nothing Then vcon3.Close()
        Dim vcon31 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon31.Open()
        Dim vcmd31 As New System.Data.OleDb.OleDbCommand("", vcon31)
        vcmd31.CommandText = "ALTER TABLE [UnitMaster] DROP COLUMN [UnitCusTex05],[UnitCusTex04],[UnitCusTex03],[UnitCusTex02],[UnitCusTex01];"
        vcmd31.ExecuteNonQuery()
        vcon31.Close()
L1:
        On Error GoTo -1
        On Error GoTo L2
        ' Each block closes the previous block's connection first; the Nothing test covers a block
        ' whose connection was never created.
        If vcon31 IsNot Nothing Then vcon31.Close()
        Dim vcon32 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon32.Open()
        Dim vcmd32 As New System.Data.OleDb.OleDbCommand("", vcon32)
        vcmd32.CommandText = "ALTER TABLE [CategoryMaster] DROP COLUMN [CategoTxt06],[CategoTxt05],[CategoTxt04],[CategoTxt03],[CategoTxt02],[CategoTxt01];"
        vcmd32.ExecuteNonQuery()
        vcon32.Close()
L2:
        On Error GoTo -1
        On Error GoTo L3
        If vcon32 IsNot Nothing Then vcon32.Close()
        Dim vcon33 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon33.Open()
        Dim vcmd33 As New System.Data.OleDb.OleDbCommand("", vcon33)
        vcmd33.CommandText = "ALTER TABLE [LedgerMaster] DROP COLUMN [LedAttach6],[LedAttach5],[LedAttach4],[LedAttach3],[LedAttach2],[LedAttach1],[LedCusDate03],[LedCusDate02],[LedCusDate01],[LedCusCur03],[LedCusCur02],[LedCusCur01],[LedCusTxt05],[LedCusTxt04],[LedCusTxt03],[LedCusTxt02];"
        vcmd33.ExecuteNonQuery()
        vcon33.Close()
L3:
        On Error GoTo -1
        On Error GoTo L4
        If vcon33 IsNot Nothing Then vcon33.Close()
        Dim vcon34 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon34.Open()
        Dim vcmd34 As New System.Data.OleDb.OleDbCommand("", vcon34)
        vcmd34.CommandText = "ALTER TABLE [LedgerNamesMaster] DROP COLUMN [LedgerTct03],[LedgerTct04],[LedgerDate01],[LedgerDate02],[LedgerDate03],[LedgerDate04],[LedgerCur01],[LedgerCur02],[LedgerCur03],[LedterAttach1],[LedterAttach2],[LedterAttach3],[LedterAttach4],[LedterAttach5],[LedterAttach6],[LedterAttach7],[LedterAttach8],[LedterAttach9],[LedterAttach10],[LedterAttach11],[LedterAttach12],[LedterAttach13],[LedterAttach14],[LedterAttach15];"
        vcmd34.ExecuteNonQuery()
        vcon34.Close()
L4:
        On Error GoTo -1
        On Error GoTo L5
        If vcon34 IsNot Nothing Then vcon34.Close()
        Dim vcon35 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon35.Open()
        Dim vcmd35 As New System.Data.OleDb.OleDbCommand("", vcon35)
        vcmd35.CommandText = "ALTER TABLE [ACGroupMaster] DROP COLUMN [AcgroTxt01],[AcgroTxt02],[AcgroTxt03],[AcgroTxt04],[AcgroTxt05],[AcgroTxt06],[AcgroTxt07],[AcgroTxt08];"
        vcmd35.ExecuteNonQuery()
        vcon35.Close()
L5:
        On Error GoTo -1
        On Error GoTo L6
        If vcon35 IsNot Nothing Then vcon35.Close()
        Dim vcon36 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon36.Open()
        Dim vcmd36 As New System.Data.OleDb.OleDbCommand("", vcon36)
        vcmd36.CommandText = "ALTER TABLE [LedgerTypeMaster] DROP COLUMN [LedTypeTxt01],[LedTypeTxt02],[LedTypeTxt03],[LedTypeTxt04],[LedTypeTxt05],[LedTypeTxt06];"
        vcmd36.ExecuteNonQuery()
        vcon36.Close()
L6:
        On Error GoTo -1
        On Error GoTo L7
        If vcon36 IsNot Nothing Then vcon36.Close()
        Dim vcon37 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon37.Open()
        Dim vcmd37 As New System.Data.OleDb.OleDbCommand("", vcon37)
        vcmd37.CommandText = "ALTER TABLE [ApplicationSettings] DROP COLUMN [CusTxt05],[CusTxt06],[CusTxt07],[CusTxt08],[CusTxt09],[CusDt01],[CusDt02],[CusDt03];"
        vcmd37.ExecuteNonQuery()
        vcon37.Close()
L7:
        ' After the last table, a failure simply lands here and the method ends.
        If vcon37 IsNot Nothing Then vcon37.Close()
    End Sub
    ''' <summary>
    ''' Visibility is re-evaluated on every keystroke, so the drop button shows only while the text
    ''' equals a second fixed string and hides as soon as it changes. Both gates read the same text
    ''' box, so only one of them can match at any moment.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text = "Technology" Then
            DelItemMaster.Visible = True
        Else
            DelItemMaster.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Adds LedDiscPer to LedgerNamesMaster as text, not as a number.
    ''' </summary>
    Private Sub PartyDiscPer_Click(sender As System.Object, e As System.EventArgs) Handles PartyDiscPer.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [LedgerNamesMaster] ADD COLUMN [LedDiscPer] TEXT(50);"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        DiscPerSingle_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Last link of the chain: adds MSDiscountPer to MainSingle as TEXT with no length given.
    ''' </summary>
    Private Sub DiscPerSingle_Click(sender As System.Object, e As System.EventArgs) Handles DiscPerSingle.Click
        On Error GoTo L0
        Dim vcon3 As New System.Data.OleDb.OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")
        vcon3.Open()
        Dim vcmd3 As New System.Data.OleDb.OleDbCommand("", vcon3)
        vcmd3.CommandText = "ALTER TABLE [MainSingle] ADD COLUMN [MSDiscountPer] TEXT;"
        vcmd3.ExecuteNonQuery()
        vcon3.Close()
L0:
        If vcon3 IsNot Nothing Then vcon3.Close()
        Me.Cursor = Cursors.Default
        ' The form is closed before UpdateDB is shown modally, and control returns through the
        ' chain to Button1_Click only after that dialog closes.
        Me.Close()
        UpdateDB.ShowDialog()

    End Sub

End Class
