Partial Public Class LogInFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to Today on load. Its Value is the cutoff for the licence expiry check, and its Text
    ''' becomes the last-login date written during activation.
    ''' </summary>
    Friend WithEvents YearlyToday As System.Windows.Forms.DateTimePicker
    Friend WithEvents RGPerMsgLabel2 As System.Windows.Forms.Label
    Friend WithEvents RGOnlinePXDtLabel2 As System.Windows.Forms.Label
    Friend WithEvents RGCdKeyLabel2 As System.Windows.Forms.Label
    Friend WithEvents SoftVer As System.Windows.Forms.Label
    ''' <summary>
    ''' While enabled, each tick flips RegBtn between red and white. Activation turns it on whenever
    ''' the permission checks disable login, and a login attempt turns it off.
    ''' </summary>
    Friend WithEvents BlinkingTimer As System.Windows.Forms.Timer
    Friend WithEvents RemoteSupportLink As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents SavePasswordBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SavePasswordTableAdapter As RetailPlus.RPDataDataSetTableAdapters.SavePasswordTableAdapter
    Friend WithEvents SvPasswordTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds "yes" or "no". When it reads "yes" at load, the stored password is copied into
    ''' TextBox1 and CheckBox1 is ticked. The login handlers rewrite it before saving SavePassword.
    ''' </summary>
    Friend WithEvents PsvSvTickTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Counts activations since the last successful online contact. Online activation resets it to
    ''' 0 and the increment below makes it 1, while each offline activation adds one. Once it
    ''' reaches 3000 while offline, the application ends.
    ''' </summary>
    Friend WithEvents RGCusT1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents MainSingleDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RPDBVersionLabel1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Flashes RGPerMsgLabel2 between red and black. Activation enables it only when that label
    ''' holds text.
    ''' </summary>
    Friend WithEvents BlinkMsgTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' At mouse-down on Panel2, drag is set and mousex/mousey store the cursor's offset from the
    ''' form's top-left corner. Mouse-move then keeps that grab point under the cursor.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' Every local table adapter is pointed at the connection string in LoadingFrm.DataLinkFilal.
    ''' This must happen before any Fill so that all five tables load from that database.
    ''' </summary>
    Private Sub LogInFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UserSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        ErgDatasTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        SavePasswordTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        DBVerTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        MainSingleTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.UserSingleTableAdapter.Fill(Me.RPDataDataSet.UserSingle)
        Me.ErgDatasTableAdapter.Fill(Me.RPDataDataSet.ErgDatas)
        Me.SavePasswordTableAdapter.Fill(Me.RPDataDataSet.SavePassword)
        Me.DBVerTableAdapter.Fill(Me.RPDataDataSet.DBVer)
        Me.MainSingleTableAdapter.Fill(Me.RPDataDataSet.MainSingle)
        ' Any exception while filling the three remote tables marks the server "Offline". A
        ' failure after the first fill leaves the earlier tables filled. Activation branches on
        ' this status text.
        Try
            Me.RegData2018TableAdapter.Fill(Me.QuarotixDataSet.RegData2018)
            Me.LicenBank2018TableAdapter.Fill(Me.QuarotixDataSet.LicenBank2018)
            Me.BlockSysIDTableAdapter.Fill(Me.QuarotixDataSet.BlockSysID)
            ServerStatus.Text = "Online"
        Catch
            ServerStatus.Text = "Offline"
        End Try
        ' SystemCode joins the CPU ids directly to the board serials with no separator. For
        ' example, CPU "A1" and serial "S9" give "A1S9". Activation uses it as the key for every
        ' registration and block filter.
        lblCpuIds.Text = CpuId()
        lblSystemSerialNumbers.Text = SystemSerialNumber()
        pcname.Text = My.Computer.Name
        SystemCode.Text = lblCpuIds.Text & lblSystemSerialNumbers.Text
        YearlyToday.Value = Today
        ' Restores a remembered password so the user only has to press login.
        If PsvSvTickTextBox.Text = "yes" Then
            TextBox1.Text = SvPasswordTextBox.Text
            CheckBox1.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Form position is cursor minus stored offset. Example: mouse-down with the cursor at
    ''' (500,300) and the form at (400,250) stores 100 and 50. A cursor at (520,310) then puts the
    ''' form at Left 420, Top 260.
    ''' </summary>
    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Refresh repaints after the move so no trails remain from dragging.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, without running the Close events of any form.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        End
    End Sub

    ''' <summary>
    ''' Validate commits the control being edited, EndEdit pushes the current UserSingle row into
    ''' the dataset, and UpdateAll writes every changed table of RPDataDataSet through the manager.
    ''' </summary>
    Private Sub UserSingleBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles UserSingleBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.UserSingleBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
    End Sub

    ''' <summary>
    ''' Runs on every activation, including a return from a dialog, so the counters below grow each
    ''' time. It selects the local registration row by SystemCode and syncs it with the remote row
    ''' when online. It then bumps the counters, saves the local row and sets the button state from
    ''' the permission text.
    ''' </summary>
    Private Sub LogInFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Restricts the local registration rows to this machine. The RG* values read below are
        ' taken after this filter is applied.
        ErgDatasBindingSource.Filter = "RGSysid = '" & SystemCode.Text & "'"
        ' Local system id plus email, joined with no separator. It is compared with the remote
        ' pair later to choose between updating and inserting.
        OfflineSisideml.Text = RGSysidTextBox.Text + RGEmailTextBox.Text
        If ServerStatus.Text = "Online" Then

            BlockSysIDBindingSource.Filter = "BlkSystemID = '" & SystemCode.Text & "'"
            LicenBank2018BindingSource.Filter = "LBRegPCCode = '" & SystemCode.Text & "'"
            RegData2018BindingSource.Filter = "RegSysID = '" & SystemCode.Text & "'and RegEmail ='" & RGEmailTextBox.Text & "'"
            OnlineSysIDEml.Text = RegSysIDTextBox.Text + RegEmailTextBox.Text
            RGCusT1TextBox.Text = "0"
        End If
        SoftVer.Text = RGSoftTypeTextBox.Text

        ' Val reads leading digits and gives 0 for empty or non-numeric text. So with "3000"
        ' offline the message shows and the program ends, while "2999" passes.
        If Val(RGCusT1TextBox.Text) >= 3000 And ServerStatus.Text = "Offline" Then
            MsgBox("Key Verification Required, Please Connect Internet and login again")
            End
        End If

        RegLastLoginDateDateTimePicker.Text = "01/10/2017"
        RGSoftNameTextBox.Text = Label17.Text

        ' Use count is the grid's row count. The login and offline counters go up by one, and an
        ' empty counter becomes 1 because Val("") is 0.
        RGLastLoginDateDateTimePicker.Text = YearlyToday.Text
        RGTotalUseCountsTextBox.Text = MainSingleDataGridView.RowCount
        RGTotalLoginsTextBox.Text = Val(RGTotalLoginsTextBox.Text) + 1
        RGCusT1TextBox.Text = Val(RGCusT1TextBox.Text) + 1

        ' A matching id/email pair means the filtered remote row belongs to this machine. Usage
        ' fields flow from local to remote, and key, type, dates, permission and messages flow
        ' from remote back to local.
        If ServerStatus.Text = "Online" Then
            If OfflineSisideml.Text = OnlineSysIDEml.Text Then
                RegSysIDTextBox.Text = RGSysidTextBox.Text
                RegEmailTextBox.Text = RGEmailTextBox.Text
                RegCountryTextBox.Text = RGCountryTextBox.Text
                RegMobileTextBox.Text = RGMobTextBox.Text
                RegSoftNameTextBox.Text = RGSoftNameTextBox.Text
                RegLastLoginDateDateTimePicker.Text = RGLastLoginDateDateTimePicker.Text
                RegTotalUseCountTextBox.Text = RGTotalUseCountsTextBox.Text
                RegTotalLoginsTextBox.Text = RGTotalLoginsTextBox.Text
                RGCdKeyTextBox.Text = RegCDKeyTextBox.Text
                RegSoftNameTextBox.Text = Label17.Text
                RGRegDateDateTimePicker.Text = RegRegDateDateTimePicker.Text
                ' Blank remote values for software type, offline count and permission leave the
                ' local values as they are.
                If RegSoftTypeTextBox.Text <> "" Then
                    RGSoftTypeTextBox.Text = RegSoftTypeTextBox.Text
                End If
                RGBusinessNameTextBox.Text = RegBusinessNameTextBox.Text
                RGBusinessAddressTextBox.Text = RegBusinessAddressTextBox.Text
                RGCountryTextBox.Text = RegCountryTextBox.Text
                RGPhoneTextBox.Text = RegPhoneTextBox.Text
                RGMobTextBox.Text = RegMobileTextBox.Text
                RGWebsiteTextBox.Text = RegWebSiteTextBox.Text
                RGOnlinePXDtDateTimePicker.Text = RegOnlineExpDateDateTimePicker.Text
                If RegOfflineExpCountTextBox.Text <> "" Then
                    RGOfflinePXCdTextBox.Text = RegOfflineExpCountTextBox.Text
                End If
                If RegPermissionTextBox.Text <> "" Then
                    RGPermissionsTextBox.Text = RegPermissionTextBox.Text
                End If
                RGPerMsgTextBox.Text = RegPersonnelMsgTextBox.Text
                RGPublMsgTextBox.Text = RegPublicMstTextBox.Text
                ' Validate and EndEdit commit the edited remote row, and Update writes it back to
                ' the server.
                Me.Validate()
                RegData2018BindingSource.EndEdit()
                RegData2018TableAdapter.Update(QuarotixDataSet)
            Else

                ' AddNew appends a row and makes it current, so the Reg* writes fill that new row
                ' before Update inserts it.
                RegData2018BindingSource.AddNew()
                RegSysIDTextBox.Text = RGSysidTextBox.Text
                RegEmailTextBox.Text = RGEmailTextBox.Text
                RegCountryTextBox.Text = RGCountryTextBox.Text
                RegMobileTextBox.Text = RGMobTextBox.Text
                RegSoftNameTextBox.Text = RegSoftNameTextBox.Text
                RegLastLoginDateDateTimePicker.Text = RGLastLoginDateDateTimePicker.Text
                RegTotalUseCountTextBox.Text = RGTotalUseCountsTextBox.Text
                RegTotalLoginsTextBox.Text = RGTotalLoginsTextBox.Text
                RGCdKeyTextBox.Text = RegCDKeyTextBox.Text
                RGRegDateDateTimePicker.Text = RegRegDateDateTimePicker.Text
                If RegSoftTypeTextBox.Text <> "" Then
                    RGSoftTypeTextBox.Text = RegSoftTypeTextBox.Text
                End If
                RGBusinessNameTextBox.Text = RegBusinessNameTextBox.Text
                RGBusinessAddressTextBox.Text = RegBusinessAddressTextBox.Text
                RGCountryTextBox.Text = RegCountryTextBox.Text
                RGPhoneTextBox.Text = RegPhoneTextBox.Text
                RGMobTextBox.Text = RegMobileTextBox.Text
                RGWebsiteTextBox.Text = RegWebSiteTextBox.Text
                RGOnlinePXDtDateTimePicker.Text = RegOnlineExpDateDateTimePicker.Text
                If RegOfflineExpCountTextBox.Text <> "" Then
                    RGOfflinePXCdTextBox.Text = RegOfflineExpCountTextBox.Text
                End If
                If RegPermissionTextBox.Text <> "" Then
                    RGPermissionsTextBox.Text = RegPermissionTextBox.Text
                End If
                RGPerMsgTextBox.Text = RegPersonnelMsgTextBox.Text
                RGPublMsgTextBox.Text = RegPublicMstTextBox.Text
                Me.Validate()
                RegData2018BindingSource.EndEdit()
                RegData2018TableAdapter.Update(QuarotixDataSet)
            End If
        End If

        ' The local registration row is saved on every activation, online or offline, which keeps
        ' the counters and synced fields.
        Me.Validate()
        ErgDatasBindingSource.EndEdit()
        ErgDatasTableAdapter.Update(Me.RPDataDataSet)


        ''''Registration free limit and site registration code exeeded'

        If RGPermissionsTextBox.Text = "FreeRegisterReq" Then
            ' Buttons follow the permission text. FreeRegisterReq and Expired disable login but
            ' leave registration on, Blocked disables both, and Licensed and Free enable both.
            ' These are separate If blocks, so the later checks can override them.
            LoginBtn.Enabled = False
            RegBtn.Enabled = True
            BlinkingTimer.Enabled = True
        End If
        If RGPermissionsTextBox.Text = "Expired" Then
            LoginBtn.Enabled = False
            RegBtn.Enabled = True
            BlinkingTimer.Enabled = True
        End If
        If RGPermissionsTextBox.Text = "Blocked" Then
            LoginBtn.Enabled = False
            RegBtn.Enabled = False
            BlinkingTimer.Enabled = True
        End If

        If RGPermissionsTextBox.Text = "Licensed" Then
            LoginBtn.Enabled = True
            RegBtn.Enabled = True
        End If
        If RGPermissionsTextBox.Text = "Free" Then
            LoginBtn.Enabled = True
            RegBtn.Enabled = True
            RGOnlinePXDtLabel2.Visible = False
        End If

        ' A Licensed copy whose online expiry is earlier than YearlyToday is shut out from login.
        ' An expiry value equal to today's is not less, so login is still allowed.
        If RGPermissionsTextBox.Text = "Licensed" And RGOnlinePXDtDateTimePicker.Value < YearlyToday.Value Then

            RGPerMsgLabel2.Text = "License Period Expired "
            LoginBtn.Enabled = False
            RegBtn.Enabled = True
            BlinkingTimer.Enabled = True
        End If
        ' Offline free use is capped by the offline count. Example: 51 uses against a limit of 50
        ' blocks login, and 50 uses does not. An empty limit reads as 0, so any use count above 0
        ' blocks.
        If ServerStatus.Text = "Offline" And Val(RGTotalUseCountsTextBox.Text) > Val(RGOfflinePXCdTextBox.Text) And RGPermissionsTextBox.Text = "Free" Then
            RGPerMsgLabel2.Text = "Your Free Limit Exceeded - Please Click Register Button For Registration "
            LoginBtn.Enabled = False
            RegBtn.Enabled = True
            BlinkingTimer.Enabled = True
        End If

        ' Both checks below run only when the key label differs from this fixed literal.
        If RGCdKeyLabel2.Text <> "CD_KEY_PLACEHOLDER" Then
            ' The licence is demoted only when both the licence-bank PC code and its email differ
            ' from the local ones. If either one matches, the licence stands. Only the local
            ' permission text changes here.
            If ServerStatus.Text = "Online" And RGPermissionsTextBox.Text = "Licensed" And LBRegPCCodeTextBox.Text <> RGSysidTextBox.Text And LBRegEmailIDTextBox.Text <> RGEmailTextBox.Text Then
                RGPermissionsTextBox.Text = "Expired"
                RGPerMsgLabel2.Text = "Please Register With Valid Key."
                LoginBtn.Enabled = False
                RegBtn.Enabled = True
                BlinkingTimer.Enabled = True
            End If
        End If

        If RGCdKeyLabel2.Text <> "CD_KEY_PLACEHOLDER" Then
            ' A block-list match marks the remote row Blocked, copies the block status into its
            ' personnel message and saves it. The local permission text stays unchanged in this
            ' pass and is pulled in by the sync on a later online activation.
            If SystemCode.Text = BlkSystemIDTextBox.Text Then
                RegPermissionTextBox.Text = "Blocked"
                RegPersonnelMsgTextBox.Text = BlkStatusTextBox.Text
                Me.Validate()
                RegData2018BindingSource.EndEdit()
                RegData2018TableAdapter.Update(QuarotixDataSet)
            End If
        End If

        If RGPerMsgLabel2.Text <> "" Then
            BlinkMsgTimer.Enabled = True
        Else
            BlinkMsgTimer.Enabled = False
        End If

        ' Resizes the shape to cover the whole form on every activation.
        With RectangleShape2
            .Width = Me.Width
            .Height = Me.Height
            .Left = 0
            .Top = 0
        End With
    End Sub

    Private Sub ViewReport_Click(sender As Object, e As EventArgs) Handles LoginBtn.Click

        ' Login goes ahead only when the database version label equals this fixed value. Otherwise
        ' the update form opens instead.
        If RPDBVersionLabel1.Text <> "8110619" Then
            MsgBox("Please Update Your Database.")
            UpdateDBcreate.Show()
        Else


            BlinkingTimer.Enabled = False
            If TextBox1.Text = "" Then
                MsgBox("Please Enter Password")
                Exit Sub
            End If

            ' A registered email is required; without one the email form opens and login stops.
            If RGEmailTextBox.Text = "" Then
                EmainFrm.ShowDialog()
                Exit Sub
            End If

            ' Single quotes are doubled so the typed text stays one literal in the filter
            ' expression. For example, ab'c becomes 'ab''c'. Login succeeds only when the filtered
            ' row's password text equals what was typed.
            UserSingleBindingSource.Filter = "SingUserPass = '" & TextBox1.Text.Replace("'", "''") & "'"

            If TextBox1.Text = SingUserPassTextBox.Text Then

                ' The remember-password choice is saved before the main form opens, so the next
                ' load can restore it.
                If CheckBox1.Checked = True Then
                    SvPasswordTextBox.Text = TextBox1.Text
                    PsvSvTickTextBox.Text = "yes"
                Else
                    PsvSvTickTextBox.Text = "no"
                End If


                Me.Validate()
                SavePasswordBindingSource.EndEdit()
                SavePasswordTableAdapter.Update(Me.RPDataDataSet)


                ' The main form shows the matched user's name. After this form closes, the
                ' dashboard refresh timer on MenueRetailFrm is switched on.
                Form1.UserLabel.Text = SingUserNameTextBox.Text

                Form1.Show()
                Me.Close()
                MenueRetailFrm.DashRefresh.Enabled = True
            Else
                MsgBox("Wrong Password")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Queries WMI for Win32_BaseBoard and adds ", serial" for each board, then drops the first two
    ''' characters. Boards "X" and "Y" give ", X, Y", which becomes "X, Y". With no boards the
    ''' result is "".
    ''' </summary>
    Private Function SystemSerialNumber() As String
        Dim wmiService As Object = GetObject("WinMgmts:")
        Dim SerialNumber As String = ""
        Dim boards As Object = wmiService.InstancesOf("Win32_BaseBoard")
        For Each board In boards
            SerialNumber = SerialNumber & (", " & board.SerialNumber)
        Next
        If SerialNumber.Length > 0 Then
            SerialNumber = SerialNumber.Substring(2)
        End If
        Return SerialNumber
    End Function


    ''' <summary>
    ''' Same pattern over Win32_Processor on the local machine ("."), using impersonation. Two
    ''' processors give "id1, id2".
    ''' </summary>
    Private Function CpuId() As String
        Dim computer As String = "."
        Dim wmi = GetObject("winmgmts:" & "{impersonationLevel=impersonate}!\\" _
            & computer & "\root\cimv2")
        Dim processors = wmi.ExecQuery("Select * from Win32_Processor")
        Dim cpuInfo As String = ""
        For Each cpu In processors
            cpuInfo = cpuInfo & ", " & cpu.ProcessorId
        Next
        If cpuInfo.Length > 0 Then
            cpuInfo = cpuInfo.Substring(2)
        End If
        Return cpuInfo
    End Function

    Private Sub BlinkingTimer_Tick(sender As Object, e As EventArgs) Handles BlinkingTimer.Tick
        ' Any colour other than red becomes red, so the first tick turns the button red.
        If RegBtn.ForeColor = Color.Red Then
            RegBtn.ForeColor = Color.White
        Else
            RegBtn.ForeColor = Color.Red
        End If
    End Sub

    Private Sub RegBtn_Click(sender As Object, e As EventArgs) Handles RegBtn.Click

        ' Registration needs the remote tables, so the dialog opens only when the load-time fill
        ' succeeded.
        If ServerStatus.Text = "Online" Then
            RegisterApp.ShowDialog()
        Else
            MsgBox("(1) Please Connect Internet and Re-Open Application, (2) Or Contact our technical support")
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The brand text set on the loading form chooses which of two web pages opens.
        ' Process.Start opens a URL with the default browser.
        If LoadingFrm.BrandName.Text = "Business Plus" Then
            System.Diagnostics.Process.Start("http://www.brand-site.example/")
        Else
            System.Diagnostics.Process.Start("http://www.vendor-site.example/")
        End If
    End Sub

    ''' <summary>
    ''' Support.exe is started from the application folder. The "runas" verb requires
    ''' UseShellExecute and asks for elevation. If the prompt is declined, Process.Start throws and
    ''' the End after it is not reached.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim PresentLocation As String = My.Application.Info.DirectoryPath
        RemoteSupportLink.Text = PresentLocation + "\" & "Support.exe"

        ' Defines the ProcessStartInfo
        Dim myProcessInfo As New ProcessStartInfo()
        ' Variables allocation.
        Dim myProcess As New Process()
        With myProcessInfo
            .FileName = RemoteSupportLink.Text
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            .Verb = "runas"
        End With
        myProcess = Process.Start(myProcessInfo)
        End
    End Sub

    Private Sub CompanyList_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' Enter repeats the login button's steps, but only while LoginBtn is enabled, so the
    ''' permission checks also govern the keyboard. Any change to one login path must be made to the
    ''' other.
    ''' </summary>
    Private Sub LogInFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If LoginBtn.Enabled = True And e.KeyCode = Keys.Enter Then

            If RPDBVersionLabel1.Text <> "8110619" Then
                MsgBox("Please Update Your Database.")
                UpdateDBcreate.Show()
            Else

                BlinkingTimer.Enabled = False
                If TextBox1.Text = "" Then
                    MsgBox("Please Enter Password")
                    Exit Sub
                End If

                If RGEmailTextBox.Text = "" Then
                    EmainFrm.ShowDialog()
                    Exit Sub
                End If


                UserSingleBindingSource.Filter = "SingUserPass = '" & TextBox1.Text.Replace("'", "''") & "'"

                If TextBox1.Text = SingUserPassTextBox.Text Then

                    If CheckBox1.Checked = True Then
                        SvPasswordTextBox.Text = TextBox1.Text
                        PsvSvTickTextBox.Text = "yes"
                    Else
                        PsvSvTickTextBox.Text = "no"
                    End If


                    Me.Validate()
                    SavePasswordBindingSource.EndEdit()
                    SavePasswordTableAdapter.Update(Me.RPDataDataSet)
                    Form1.UserLabel.Text = SingUserNameTextBox.Text

                    Form1.Show()
                    Me.Close()
                    MenueRetailFrm.DashRefresh.Enabled = True
                Else
                    MsgBox("Wrong Password")
                End If
            End If
        End If
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

        ' The video playlist opens only for this brand; other brands get no action.
        If LoadingFrm.BrandName.Text = "RetailPlus" Then
            System.Diagnostics.Process.Start("https://www.youtube.com/playlist?list=PLAYLIST_ID_PLACEHOLDER")
        End If
    End Sub

    Private Sub ChatBtn_Click(sender As Object, e As EventArgs) Handles ChatBtn.Click
        ' The brand text chooses which of two chat pages opens.
        If LoadingFrm.BrandName.Text = "Business Plus" Then
            System.Diagnostics.Process.Start("https://tawk.to/chat/TAWK_PROPERTY_ID_PLACEHOLDER_1/default")
        Else

            System.Diagnostics.Process.Start("https://tawk.to/chat/TAWK_PROPERTY_ID_PLACEHOLDER_2/default")
        End If
    End Sub

    Private Sub BlinkMsgTimer_Tick(sender As Object, e As EventArgs) Handles BlinkMsgTimer.Tick
        ' Any colour other than red becomes red, so the message starts flashing red.
        If RGPerMsgLabel2.ForeColor = Color.Red Then
            RGPerMsgLabel2.ForeColor = Color.Black
        Else
            RGPerMsgLabel2.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Button5_Click_1(sender As Object, e As EventArgs)


    End Sub
End Class
