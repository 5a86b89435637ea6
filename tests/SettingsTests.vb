Imports System.IO
Imports System.Reflection

' Settings and utilities: user accounts, application settings, price updater, SMS, reminders, documents, and the
' administrative tools, each driven from the main window's menus or the dashboard as a user does.
Public Class SettingsTests

    ' Opens a screen from the dashboard's Settings buttons, as a user does.
    Private Shared Sub Dashboard(button As Button)
        Forms.MenueRetailFrm.Button4.PerformClick()
        button.PerformClick()
        Pump(200)
    End Sub

    ''' <summary>
    ''' The first save, made with only the name typed, gives the first asserted message, and the
    ''' second save, with password and role filled, creates the user; the later steps rename him,
    ''' block a permission, log in as him and create a user from his account.
    ''' </summary>
    <Fact>
    Public Sub ANewUserIsCreatedBlockedFromAScreenRenamedAndLogsInWithTheNewPassword()
        Start()
        Dashboard(Forms.MenueRetailFrm.UserAccounts)
        Dim users = Forms.UserAccountFrm
        Using boxes As New MessageBoxes
            users.NewBtn.PerformClick()
            users.TextBox1.Text = "S16Clerk"
            users.Button3.PerformClick()
            users.TextBox2.Text = "pw1"
            users.ComboBox1.Text = "User"
            users.Button3.PerformClick()
            Assert.Equal({"Please Fill Compleatly", "Successfully Created"}, boxes.Texts)
            ' A user made by the administrator gets 57 permission rows, each with PerView Allow;
            ' the same count is checked after each rename, so a rename carries every row across
            ' and drops or doubles none.
            Assert.Equal(57L, Scalar("SELECT COUNT(*) FROM UserPermissions WHERE UserName = 'S16Clerk' AND PerView = 'Allow'"))

            users.HomeBtn.PerformClick()
            ' FindStringExact gives -1 when the name is not in the list, and then no user is
            ' selected for the edit that follows.
            users.ListBox1.SelectedIndex = users.ListBox1.FindStringExact("S16Clerk")
            users.EditBtn.PerformClick()
            users.SingUserNameTextBox.Text = "S16Keeper"
            users.SingUserPassTextBox.Text = "pw2"
            users.Button6.PerformClick()
            ' This is read back under the new name, so the rename and the new password both reach
            ' UserSingle through the one save.
            Assert.Equal("pw2", Scalar("SELECT SingUserPass FROM UserSingle WHERE SingUserName = 'S16Keeper'"))
            Assert.Equal(57L, Scalar("SELECT COUNT(*) FROM UserPermissions WHERE UserName = 'S16Keeper'"))

            users.HomeBtn.PerformClick()
            users.ListBox1.SelectedIndex = users.ListBox1.FindStringExact("S16Keeper")
            ' Cells(1) holds the voucher's name and Cells(2) its view right; First throws if no
            ' "Unit Head" row is in the grid, which stops the test here.
            Dim unitRow = users.UserPermissionsDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "Unit Head")
            unitRow.Cells(2).Value = "Block"
            users.ViewReport.PerformClick()
            ' The Block typed into the grid reaches UserPermissions only through ViewReport's
            ' save.
            Assert.Equal("Block", Scalar("SELECT PerView FROM UserPermissions WHERE UserName = 'S16Keeper' AND PerVoucher = 'Unit Head'"))
            users.Button4.PerformClick()

            Try
                Forms.LogInFrm.Show()
                Forms.LogInFrm.TextBox1.Text = "pw2"
                ' Only the password is typed; the label read next shows that "pw2" alone logged in
                ' the renamed user.
                Forms.LogInFrm.LoginBtn.PerformClick()
                Assert.Equal("S16Keeper", Forms.Form1.UserLabel.Text)
                ' The earlier messages are cleared, so only those raised from here on are
                ' searched.
                boxes.Texts.Clear()
                Forms.Form1.UnitHeadToolStripMenuItem.PerformClick()
                ' The denial can be shown after the click returns, so the captured texts are
                ' polled and not checked once.
                Assert.True(WaitFor(Function() boxes.Texts.Contains("User Permission Denied")))
                ' A user he creates gets no right that he lacks himself.
                Dashboard(Forms.MenueRetailFrm.UserAccounts)
                users = Forms.UserAccountFrm
                users.NewBtn.PerformClick()
                users.TextBox1.Text = "S16Helper"
                users.TextBox2.Text = "pw3"
                users.ComboBox1.Text = "User"
                users.Button3.PerformClick()
                ' The creator has Unit Head blocked, so his new user gets Block there too, while
                ' Sales, which he may view, stays Allow.
                Assert.Equal("Block", Scalar("SELECT PerView FROM UserPermissions WHERE UserName = 'S16Helper' AND PerVoucher = 'Unit Head'"))
                Assert.Equal("Allow", Scalar("SELECT PerView FROM UserPermissions WHERE UserName = 'S16Helper' AND PerVoucher = 'Sales'"))
                ' A new name that differs only in its capitals reaches all his rows, the last one of the table too.
                users.HomeBtn.PerformClick()
                users.ListBox1.SelectedIndex = users.ListBox1.FindStringExact("S16Helper")
                users.EditBtn.PerformClick()
                users.SingUserNameTextBox.Text = "S16HELPER"
                users.Button6.PerformClick()
                ' Still 57 rows under the upper-case name, so no row was left under the old
                ' spelling.
                Assert.Equal(57L, Scalar("SELECT COUNT(*) FROM UserPermissions WHERE UserName = 'S16HELPER'"))
                users.Button4.PerformClick()
            Finally
                ' The log-in arms the dashboard's refresh again (past its once-only tick it never stops): what it began ends.
                Forms.Form1.UserLabel.Text = "Admin"
                Dim m = Forms.MenueRetailFrm
                m.DashRefresh.Enabled = False
                ' Turning the timer off starts no new refresh; the wait lets one already running
                ' fill all five totals, so it does not reach into the next test.
                WaitFor(Function() {m.Cash, m.bank, m.customer, m.supplier, m.StockValTxt}.All(Function(t) t.Text <> "Loading"), 30)
                Forms.UnitFrm.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AnApplicationSettingTakesEffectAndPricesAreUpdated()
        Start()
        Dashboard(Forms.MenueRetailFrm.ApplicationSetBtn)
        Using boxes As New MessageBoxes
            ' With this setting saved as Enable, the Batch Expiry menu item opens BatchMaster, as
            ' the assertions below check.
            Forms.ApplicationSettingsFrm.CusTxt04ComboBox.Text = "Enable"
            Forms.ApplicationSettingsFrm.SaveBtn.PerformClick()
            Try
                Forms.Form1.BatchExpiryToolStripMenuItem.PerformClick()
                ' "Saved" comes from the settings save; the menu click itself raised no message.
                Assert.Equal({"Saved"}, boxes.Texts)
                Assert.True(Forms.BatchMaster.Visible)
            Finally
                Forms.BatchMaster.Close()
                ' Set back to Disable and saved again in Finally, so later tests find the setting
                ' as before even when an assertion fails.
                Forms.ApplicationSettingsFrm.CusTxt04ComboBox.Text = "Disable"
                Forms.ApplicationSettingsFrm.SaveBtn.PerformClick()
                Forms.ApplicationSettingsFrm.Close()
            End Try

            Scalar("INSERT INTO ItemMaster (ItemCode, ItemName, ItemSalePrice) VALUES ('S16P', 'S16 Pen', 10)")
            Dashboard(Forms.MenueRetailFrm.PriceUpdatorBtn)
            Dim prices = Forms.PriceUpdatorFrm
            prices.SearchText2.Text = "S16 Pen"
            ' The grid is filtered by the name so row 0 is the new pen; the price cell is found by
            ' its column's DataPropertyName, so the check does not depend on the column order.
            prices.ItemMasterDataGridView.Rows(0).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.OwningColumn.DataPropertyName = "ItemSalePrice").Value = 12.5D
            prices.SaveBtn.PerformClick()
            ' 12.5 is exact as a Double, so the equality holds without a tolerance.
            Assert.Equal(12.5, CDbl(Scalar("SELECT ItemSalePrice FROM ItemMaster WHERE ItemCode = 'S16P'")))
            prices.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AnSmsReachesTheGatewayWhoseAddressTheSettingsHold()
        Start()
        ' GetTempFileName creates the file empty; the stub writes one line for each message it
        ' receives, and the test reads the file.
        Dim kept = Path.GetTempFileName()
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        ' Port 0 makes the system choose a free port; the listener is stopped at once so that the
        ' stub can bind that port.
        Dim port = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        ' Four levels up from the test assembly's folder lead to stubs/SmsGateway.
        Dim script = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "..", "..", "..", "..", "stubs", "SmsGateway", "smsgateway.py"))
        ' Each path is wrapped in quotes, so one with spaces still reaches the script as a single
        ' argument.
        Using gateway = Process.Start("python3", $"""{script}"" {port} ""{kept}""")
            Try
                ' LedgerTct02 holds the number that the gateway receives, as the line asserted
                ' below shows.
                Scalar("INSERT INTO LedgerNamesMaster (LedgerName, LedgerID, LedgerType, LedgerTct02) VALUES ('S16 Customer', 'S16 Customer', 'CUSTOMER', '9811122233')")
                Dashboard(Forms.MenueRetailFrm.SMSSettings)
                Dim sms = Forms.SMSFrm
                sms.SettingsBtn.PerformClick()
                ' The address ends in "?username=", so the program adds the user name and the
                ' other values after it; the stub records user, number and message separated by
                ' tabs.
                sms.CusTxt01TextBox.Text = $"http://127.0.0.1:{port}/api/?username="
                sms.CusTxt02TextBox.Text = "shop1"
                sms.CusTxt03TextBox.Text = "secret"
                Using boxes As New MessageBoxes
                    sms.Button1.PerformClick()
                    Assert.Equal({"Saved"}, boxes.Texts)
                End Using
                sms.LEDName.SelectedIndex = sms.LEDName.FindStringExact("S16 Customer")
                sms.MSGTXT.Text = "Your bill is ready"
                sms.SMSBtn.PerformClick()
                ' Sending does not finish with the click, so the file is polled until the stub has
                ' written to it.
                Assert.True(WaitFor(Function() File.ReadAllText(kept) <> ""))
                Assert.Equal("shop1" & vbTab & "9811122233" & vbTab & "Your bill is ready", File.ReadAllText(kept).TrimEnd())
                ' A message with an ampersand and a plus reaches the gateway whole.
                sms.Show()
                sms.MSGTXT.Text = "Tea & cake: 2+1 free"
                sms.SMSBtn.PerformClick()
                ' The second message adds a second line; the wait is for exactly two.
                Assert.True(WaitFor(Function() File.ReadAllLines(kept).Length = 2))
                Assert.Equal("shop1" & vbTab & "9811122233" & vbTab & "Tea & cake: 2+1 free", File.ReadAllLines(kept)(1))
                sms.Close()
            Finally
                ' Killed in Finally, so the stub process does not outlive the test, pass or fail.
                gateway.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AReminderIsAddedAndFoundByItsHead()
        Start()
        Dashboard(Forms.MenueRetailFrm.Button17)
        Dim reminders = Forms.ReminderFrm
        Using boxes As New MessageBoxes
            reminders.Button1.PerformClick()
            reminders.HeadCombo.Text = "S16 Head"
            reminders.DescriptionTxt.Text = "Call about the order"
            reminders.Button2.PerformClick()
            Assert.Equal({"Saved"}, boxes.Texts)
        End Using
        ' Diarycus1 keeps the head and Diarycus2 "Show" for the reminder just added.
        Assert.Equal("Call about the order", Scalar("SELECT DiaryTxt FROM Diary WHERE Diarycus1 = 'S16 Head' AND Diarycus2 = 'Show'"))
        reminders.ComboBox1.Text = "Search By Head"
        reminders.ComboBox2.Text = "S16 Head"
        reminders.SearchBtn.PerformClick()
        ' The grid's new-row placeholder is left out, so only stored reminders are counted.
        Assert.Equal(1, reminders.DiaryDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        reminders.Button3.PerformClick()
        reminders.Close()
    End Sub

    <Fact>
    Public Sub ADocumentIsAttachedSavedDownloadedAndDeleted()
        Start()
        ' A fresh GUID keeps repeated runs from sharing the file; the 8x8 bitmap is a real picture
        ' for the attach step to load.
        Dim picture = Path.Combine(Path.GetTempPath(), "s16-" & Guid.NewGuid().ToString("N") & ".bmp")
        ' ChangeExtension gives a name ending ".copy.bmp" beside the picture, the path the
        ' download writes to.
        Dim copy = Path.ChangeExtension(picture, ".copy.bmp")
        Using bmp As New Bitmap(8, 8)
            bmp.Save(picture, Imaging.ImageFormat.Bmp)
        End Using
        Dashboard(Forms.MenueRetailFrm.AttachDocBtn)
        Dim docs = Forms.DocumentsFrm
        Using boxes As New MessageBoxes
            Try
                docs.AtcVcnoTxt.Text = "S16-1"
                docs.AttachVcTittle.Text = "Sales"
                docs.SrchBtn.PerformClick()
                ' The dialog answer is set before the click that opens the dialog, so the dialog
                ' takes that path.
                AnswerFileDialog(picture)
                docs.AttachBtn.PerformClick()
                docs.SaveBtn.PerformClick()
                ' IS NOT NULL shows the picture's bytes were stored, and not just an empty row.
                Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Attach WHERE AtcVcNo = 'S16-1' AND AtcAttach IS NOT NULL"))
                AnswerFileDialog(copy)
                docs.Button2.PerformClick()
                Assert.True(File.Exists(copy))
                docs.DelBtn.PerformClick()
                ' Save and delete each gave one message; attaching and downloading gave none.
                Assert.Equal({"Saved", "Deleted"}, boxes.Texts)
                Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Attach WHERE AtcVcNo = 'S16-1'"))
            Finally
                docs.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TheAdministrativeToolsRefuseAWrongCodeAndRegistrationNeedsTheServer()
        Start()
        Using boxes As New MessageBoxes
            Forms.Form1.ClearTransactionsToolStripMenuItem.PerformClick()
            ' This code differs only in the case of its last letter from the one the child jobs
            ' type, and each tool refuses it with "Captcha Error" and stays open until the test
            ' closes it.
            Forms.ClearTransactionsFrm.TextBox1.Text = "83tsu"
            Forms.ClearTransactionsFrm.Button1.PerformClick()
            Forms.ClearTransactionsFrm.Close()
            Forms.Form1.UpdateDatabaseToolStripMenuItem.PerformClick()
            Forms.UpdateDBcreate.TextBox1.Text = "83tsu"
            Forms.UpdateDBcreate.Button1.PerformClick()
            Forms.UpdateDBcreate.Close()
            ' With no server to reach, registration gives the third asserted message.
            Forms.Form1.RegisterApplicationToolStripMenuItem.PerformClick()
            Assert.Equal({"Captcha Error", "Captcha Error", "(1) Please Connect Internet and Re-Open RetailPlus, (2) Or Contact our technical support"}, boxes.Texts)
        End Using
    End Sub

    ' A copy of the test company under another name, changed by the given SQL, for a child process to work on.
    Private Shared Function CompanyCopy(name As String, ParamArray sql() As String) As String
        ' Start runs first so that Folder and Company are set.
        Start()
        ' The child finds the copy where the session's company is (another test may have pointed the data elsewhere).
        UseDataFolder(Folder)
        ' Overwrite is on, so a copy left by an earlier run is replaced.
        File.Copy(Path.Combine(Folder, Company & ".accdb"), Path.Combine(Folder, name & ".accdb"), True)
        ' The ".accdb" file is opened with the SQLite provider; the statements change this copy
        ' only.
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Folder, name & ".accdb"))
            con.Open()
            ' The statements run one after another, each committed alone; one that fails throws
            ' and leaves the copy with the earlier ones applied.
            For Each s In sql
                Using cmd As New Mono.Data.Sqlite.SqliteCommand(s, con)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        Return Path.Combine(Folder, name & ".accdb")
    End Function

    Private Shared Function ScalarOf(file As String, sql As String) As Object
        ' A connection of its own to the given file reads what the child process wrote after it
        ' ended; ExecuteScalar returns the first column of the first row.
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file), cmd As New Mono.Data.Sqlite.SqliteCommand(sql, con)
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub ClearingTransactionsLeavesTheMastersAndEndsTheProgram()
        Dim db = CompanyCopy("S16Clear",
            "INSERT INTO Main (MParty, MItemName) VALUES ('S16 Party', 'S16 Item')",
            "INSERT INTO LedgerMaster (LedName, LedDebit) VALUES ('S16 Party', 5)",
            "INSERT INTO PmrRcptMain (PRLedger, PRAmount) VALUES ('S16 Party', 5)",
            "INSERT INTO LedgerNamesMaster (LedgerName, LedgerID, LedgerType) VALUES ('S16 Party', 'S16 Party', 'CUSTOMER')")
        ' Clearing ends the program, so it runs in a child process (SettingsChildren.Run with
        ' "clear"), which must exit with 0.
        Assert.Equal(0, Child("clear"))
        ' The three counts added together must be 0, so each transaction table is emptied, while
        ' the next check shows the ledger head remains.
        Assert.Equal(0L, ScalarOf(db, "SELECT (SELECT COUNT(*) FROM Main) + (SELECT COUNT(*) FROM LedgerMaster) + (SELECT COUNT(*) FROM PmrRcptMain)"))
        Assert.Equal(1L, ScalarOf(db, "SELECT COUNT(*) FROM LedgerNamesMaster WHERE LedgerName = 'S16 Party'"))
    End Sub

    <Fact>
    Public Sub ACompanyOfAnOlderVersionIsUpdatedAtLogIn()
        ' The copy is made to look older: an earlier version number, no POS numbering row, no
        ' LedDiscPer column, and a head typed ASSETS.
        Dim db = CompanyCopy("S16Old",
            "UPDATE DBVer SET RPDBVersion = '7010117'",
            "DELETE FROM MainLastINV WHERE LastInvVoucherMode = 'POS'",
            "ALTER TABLE LedgerNamesMaster DROP COLUMN LedDiscPer",
            "INSERT INTO LedgerNamesMaster (LedgerName, LedgerID, LedgerType) VALUES ('S16 Old Asset', 'S16 Old Asset', 'ASSETS')")
        Assert.Equal(0, Child("updatedb"))
        Assert.Equal("8110619", ScalarOf(db, "SELECT RPDBVersion FROM DBVer"))
        Assert.Equal(1L, ScalarOf(db, "SELECT COUNT(*) FROM MainLastINV WHERE LastInvVoucherMode = 'POS'"))
        Assert.Equal(1L, ScalarOf(db, "SELECT COUNT(*) FROM pragma_table_info('LedgerNamesMaster') WHERE name = 'LedDiscPer'"))
        ' The update also retypes the ASSETS head as "Current Assets".
        Assert.Equal("Current Assets", ScalarOf(db, "SELECT LedgerType FROM LedgerNamesMaster WHERE LedgerName = 'S16 Old Asset'"))
    End Sub

    <Fact>
    Public Sub LeavingTheProgramAndRemoteSupportStartTheirToolsAndEndIt()
        Start()
        ' Other tests point the program's data location at other folders; the children choose the test company's.
        UseDataFolder(Folder)
        ' The backup tool's stand-in copies the Data folder beside the program into Backup there.
        Dim backups = Directory.CreateDirectory(Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "Backup"))
        ' The folders already in Backup are counted first, so only a backup made by this quit is
        ' seen.
        Dim before = backups.GetDirectories().Length
        Assert.Equal(0, Child("quit"))
        ' The backup can finish after the child has ended, so the folder is polled.
        Assert.True(WaitFor(Function() backups.GetDirectories().Length > before))
        Assert.Equal(0, Child("support"))
    End Sub

    <Fact>
    Public Sub APermissionBoxShowsAllowTickedAndAClickStoresBlock()
        Start()
        ' Inserted directly with a single Purchase row, so row 0 of the permission grid is that
        ' row.
        Scalar("INSERT INTO UserSingle (SingUserName, SingUserPass, SingUserRol) VALUES ('S24Clerk', 's24pw', 'User')")
        Scalar("INSERT INTO UserPermissions (UserName, PerVoucher, PerView, PerNew, PerEdit, PerDelete, PerDateEdit, PerPrint, PerSettings) VALUES ('S24Clerk', 'Purchase', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow', 'Allow')")
        Dashboard(Forms.MenueRetailFrm.UserAccounts)
        Dim users = Forms.UserAccountFrm
        Using boxes As New MessageBoxes
            Try
                users.ListBox1.SelectedIndex = users.ListBox1.FindStringExact("S24Clerk")
                Dim g = users.UserPermissionsDataGridView
                Dim view = g.Rows(0).Cells(2)
                ' An "Allow" value is shown as a ticked box, so its formatted value is True.
                Assert.Equal(Of Object)(True, view.FormattedValue)
                ' A click on the box, as the mouse gives it to the grid.
                Dim r = g.GetCellDisplayRectangle(2, 0, False)
                Dim press As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
                For Each name In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
                    GetType(DataGridView).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {press})
                Next
                Assert.Equal(Of Object)(False, view.FormattedValue)
                ' The unticked box is stored as Block only by this save, which gives the single
                ' "Updated" message.
                users.ViewReport.PerformClick()
                Assert.Equal({"Updated"}, boxes.Texts)
                Assert.Equal("Block", Scalar("SELECT PerView FROM UserPermissions WHERE UserName = 'S24Clerk'"))
            Finally
                users.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AReminderStatusChangedInTheGridIsSaved()
        Start()
        ' Not the first reminder of the list as it is filled (Mono's list begins an edit of that one).
        Scalar("INSERT INTO Diary (DiaryDate, Diarycus1, DiaryTxt, Diarycus2) VALUES ('2020-01-01 00:00:00', 'S24 Head', 'S24 hidden', 'Hide')")
        Scalar("INSERT INTO Diary (DiaryDate, Diarycus1, DiaryTxt, Diarycus2) VALUES ('2020-01-01 00:00:00', 'S24 Head', 'S24 status', 'Show')")
        Dashboard(Forms.MenueRetailFrm.Button17)
        Dim reminders = Forms.ReminderFrm
        Using boxes As New MessageBoxes
            Try
                reminders.ComboBox1.Text = "Search By Date"
                reminders.SearchBtn.PerformClick()
                Dim g = reminders.DiaryDataGridView
                ' Cells(2) holds the reminder's text and Cells(3) its status, the cell that is
                ' edited.
                g.CurrentCell = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = "S24 status").Cells(3)
                g.BeginEdit(True)
                ' BeginEdit shows the status cell's combo box; its chosen item reaches the cell
                ' only when the edit is committed.
                CType(g.EditingControl, ComboBox).SelectedItem = "Hide"
                ' The edit ends as the grid is left.
                g.EndEdit()
                ' SaveBtn writes the grid back to Diary, where the new status is read.
                reminders.SaveBtn.PerformClick()
                Assert.Equal({"Saved"}, boxes.Texts)
                Assert.Equal("Hide", Scalar("SELECT Diarycus2 FROM Diary WHERE DiaryTxt = 'S24 status'"))
            Finally
                reminders.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AFileThatIsNoPictureGivesTheCodesMessageAndTheWindowGoesOn()
        Start()
        Dim notes = Path.Combine(Path.GetTempPath(), "s24-" & Guid.NewGuid().ToString("N") & ".txt")
        File.WriteAllText(notes, "not a picture")
        Dashboard(Forms.MenueRetailFrm.AttachDocBtn)
        Dim docs = Forms.DocumentsFrm
        Using boxes As New MessageBoxes
            Try
                docs.AtcVcnoTxt.Text = "S24-1"
                docs.SrchBtn.PerformClick()
                AnswerFileDialog(notes)
                docs.AttachBtn.PerformClick()
                ' Only the number of messages is checked, not their text.
                Assert.Single(boxes.Texts)
                ' No row is added without a picture, and the window draws and goes on.
                Assert.Equal(0, docs.AttachBindingSource.Count)
                docs.Refresh()
                Assert.True(docs.Visible)
            Finally
                docs.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SendSmsFromAnEmptyReminderListOpensTheSmsWindow()
        Start()
        Dashboard(Forms.MenueRetailFrm.Button17)
        Dim reminders = Forms.ReminderFrm
        Try
            reminders.ComboBox1.Text = "Search By Head"
            ' No reminder has this head, so the search leaves the grid with no row at all.
            reminders.ComboBox2.Text = "S24 No Such Head"
            reminders.SearchBtn.PerformClick()
            Assert.Equal(0, reminders.DiaryDataGridView.Rows.Count)
            ' With no reminder to choose, Button6 still opens the SMS window; both windows are
            ' closed in Finally.
            reminders.Button6.PerformClick()
            Assert.True(Forms.SMSFrm.Visible)
        Finally
            Forms.SMSFrm.Close()
            reminders.Close()
        End Try
    End Sub
End Class

' The settings jobs that end the program (End), as a child process runs them (Session.Child): the company is chosen
' and the administrator logs in, then the job is driven through the program's own controls.
Friend Module SettingsChildren
    Public Sub Run(job As String, boxes As MessageBoxes)
        Forms.LoadingFrm.Show()
        ' As a user, after the company screen has put back the last company chosen.
        WaitFor(Function() Not Forms.LoadingFrm.Timer1.Enabled)
        ' "clear" and "updatedb" work on their own copies made by CompanyCopy; any other job uses
        ' the session's company.
        Forms.LoadingFrm.CompanyList.SelectedItem = If(job = "clear", "S16Clear", If(job = "updatedb", "S16Old", Company))
        Forms.LoadingFrm.LoginBtn.PerformClick()
        ' The pause gives the log-in window time to come up before its password is typed.
        Pump(500)
        Forms.LogInFrm.TextBox1.Text = "admin"
        If job = "updatedb" Then
            ' The older company version brings up UpdateDBcreate, which asks for the code typed
            ' next.
            Forms.LogInFrm.LoginBtn.PerformClick()
            Forms.UpdateDBcreate.TextBox1.Text = "83tsU"
            ' The timer is armed before the click so that its Tick, every 200 ms, can press
            ' UpdateDB's button once that window is visible, even while the click has not yet
            ' returned; it stops itself after the one press.
            Dim start As New Timer With {.Interval = 200, .Enabled = True}
            AddHandler start.Tick, Sub()
                                       If Not Forms.UpdateDB.Visible Then Return
                                       start.Stop()
                                       Forms.UpdateDB.Button1.PerformClick()
                                   End Sub
            Forms.UpdateDBcreate.Button1.PerformClick()
            ' The update then runs on and ends the program; the parent test reads the copy
            ' afterwards.
            Return
        End If
        Forms.LogInFrm.LoginBtn.PerformClick()
        Select Case job
            Case "clear"
                ' Yes answers the confirmation that clearing asks for.
                boxes.Answer = DialogResult.Yes
                Forms.Form1.ClearTransactionsToolStripMenuItem.PerformClick()
                Forms.ClearTransactionsFrm.TextBox1.Text = "83tsU"
                Forms.ClearTransactionsFrm.Button1.PerformClick()
            Case "quit"
                ' Closing the main window starts the leaving path, which the parent test expects
                ' to run the backup tool.
                Forms.Form1.Close()
            Case "support"
                Forms.Form1.RemoteSupportToolStripMenuItem.PerformClick()
        End Select
    End Sub
End Module
