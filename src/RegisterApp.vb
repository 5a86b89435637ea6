''' <summary>
''' Registers this installation against three tables: RegData2018 and LicenBank2018 in
''' QuarotixDataSet, and ErgDatas in RPDataDataSet. On each activation the form narrows ErgDatas,
''' and RegData2018 when LogInFrm reports Online, to the current system code and email. Typing a key
''' narrows LicenBank2018 to that key. Button1 saves a free Starter registration. Button2 checks the
''' key against the licence fields, copies values across all three bound record sets, writes them,
''' and ends the whole application with End.
''' </summary>
Public Class RegisterApp
    Private Sub RegisterApp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before the Fill below, which opens the connection.
        ' Only the ErgDatas adapter is redirected; the other two adapters keep their own settings.
        ErgDatasTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ErgDatasTableAdapter.Fill(Me.RPDataDataSet.ErgDatas)
        Me.LicenBank2018TableAdapter.Fill(Me.QuarotixDataSet.LicenBank2018)
        Me.RegData2018TableAdapter.Fill(Me.QuarotixDataSet.RegData2018)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Or evaluates every operand, but since all four are plain Text reads this only means any
        ' single empty field blocks the save.
        If (RegBusinessNameTextBox.Text = "") Or (RegBusinessAddressTextBox.Text = "") Or (RegCountryTextBox.Text = "") Or (RegMobileTextBox.Text = "") Then
            MsgBox("Please Fill Required Fields * ")
        Else
            RegSoftNameTextBox.Text = LogInFrm.Label17.Text
            RegPermissionTextBox.Text = "Free"
            RegSoftTypeTextBox.Text = "Starter"
            ' Validate commits the focused control, and EndEdit pushes pending edits into the
            ' DataRow. If EndEdit were skipped, Update would not see the values set just above.
            Me.Validate()
            Me.RegData2018BindingSource.EndEdit()
            Me.RegData2018TableAdapter.Update(Me.QuarotixDataSet)
            ' End terminates the process at once, so no later code in this handler or form runs.
            MsgBox("Thank You, Please Re-Open RetailPlus")
            End
        End If


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Button2 has its own set of required fields (the ...1 boxes and RegEmailTextBox) and
        ' needs the key in TextBox1.
        If (TextBox1.Text = "") Or (RegEmailTextBox.Text = "") Or (RegBusinessNameTextBox1.Text = "") Or (RegBusinessAddressTextBox1.Text = "") Or (RegCountryTextBox1.Text = "") Or (RegMobileTextBox1.Text = "") Then
            MsgBox("Please Fill Required Fields * ")
        Else
            ' For  New Registration With Key
            If RadioButton1.Checked = True Then
                'For  New CD Key
                If TextBox1.Text = "MASTER-KEY-PLACEHOLDER" And Label1.Text = "RetailPlus" Then
                    ' This branch needs no LicenBank2018 match. It sets a far expiry and the plan
                    ' from LBSoftPlanTextBox, and it leaves the LB status fields untouched.
                    RegRegDateDateTimePicker.Text = DateTimePicker1.Text
                    RegOnlineExpDateDateTimePicker.Text = "01/01/2099"
                    RegSoftTypeTextBox.Text = LBSoftPlanTextBox.Text
                    RegSoftNameTextBox.Text = LogInFrm.Label17.Text
                    RegPermissionTextBox.Text = "Licensed"
                    RegCDKeyTextBox.Text = TextBox1.Text
                    RGEmailTextBox.Text = RegEmailTextBox.Text
                    RGCdKeyTextBox.Text = TextBox1.Text
                    RGOnlinePXDtDateTimePicker.Text = "01/01/2099"
                    Me.Validate()
                    Me.RegData2018BindingSource.EndEdit()
                    Me.RegData2018TableAdapter.Update(Me.QuarotixDataSet)
                    Me.Validate()
                    Me.LicenBank2018BindingSource.EndEdit()
                    Me.LicenBank2018TableAdapter.Update(Me.QuarotixDataSet)
                    Me.Validate()
                    Me.ErgDatasBindingSource.EndEdit()
                    Me.ErgDatasTableAdapter.Update(Me.RPDataDataSet)

                    MsgBox("Successfully Registred. Please Re-Open Application ")
                    End
                End If
            End If

            'For  New Available CD Key
            If RadioButton1.Checked = True Then
                ' This is reached only if the branch above did not End. It requires the typed key
                ' to equal LBCDKeyTextBox while that key's status is still Available. On failure
                ' the message below is shown, and the RadioButton2 block is still checked next.
                If (TextBox1.Text = LBCDKeyTextBox.Text) And (LBCDKeyStatusTextBox.Text = "Available") And (Label1.Text = "RetailPlus") Then
                    RegRegDateDateTimePicker.Text = DateTimePicker1.Text
                    RegOnlineExpDateDateTimePicker.Text = LBExpiryDateDateTimePicker.Text
                    RegSoftTypeTextBox.Text = LBSoftPlanTextBox.Text
                    RegSoftNameTextBox.Text = LogInFrm.Label17.Text

                    ' The customer's details are joined into one comma-separated field. For
                    ' example, Shop, Street 1, Kenya and 0700 become "Shop, Street 1, Kenya,
                    ' 0700".
                    LBCusT1TextBox.Text = RegBusinessNameTextBox1.Text & ", " & RegBusinessAddressTextBox1.Text & ", " & RegCountryTextBox1.Text & ", " & RegMobileTextBox1.Text
                    RegPermissionTextBox.Text = "Licensed"
                    RegCDKeyTextBox.Text = TextBox1.Text
                    LBRegPCCodeTextBox.Text = RegSysIDTextBox.Text
                    LBRegEmailIDTextBox.Text = RegEmailTextBox.Text
                    ' Marking the key as Registred means this same key fails the Available test on
                    ' a later new registration, and is then accepted only through the RadioButton2
                    ' path.
                    LBCDKeyStatusTextBox.Text = "Registred"
                    RGEmailTextBox.Text = RegEmailTextBox.Text
                    RGCdKeyTextBox.Text = TextBox1.Text
                    RGOnlinePXDtDateTimePicker.Text = LBExpiryDateDateTimePicker.Text
                    Me.Validate()
                    Me.RegData2018BindingSource.EndEdit()
                    Me.RegData2018TableAdapter.Update(Me.QuarotixDataSet)
                    Me.Validate()
                    Me.LicenBank2018BindingSource.EndEdit()
                    Me.LicenBank2018TableAdapter.Update(Me.QuarotixDataSet)
                    Me.Validate()
                    Me.ErgDatasBindingSource.EndEdit()
                    Me.ErgDatasTableAdapter.Update(Me.RPDataDataSet)
                    MsgBox("Successfully Registred. Please Re-Open Application ")
                    End

                Else
                    MsgBox("Please Enter Valid Key")

                End If
            End If
            ' For  Re-Registration With Key 
            If RadioButton2.Checked = True Then
                ' Re-registration requires an already registered key whose stored PC code matches
                ' LogInFrm.SystemCode and whose stored email matches the one entered.
                If (TextBox1.Text = LBCDKeyTextBox.Text) And (LBCDKeyStatusTextBox.Text = "Registred") And (Label1.Text = "RetailPlus") And (LBRegPCCodeTextBox.Text = LogInFrm.SystemCode.Text) And (LBRegEmailIDTextBox.Text = RegEmailTextBox.Text) Then
                    ' RegRegDateDateTimePicker and RGOnlinePXDtDateTimePicker are not set here, so
                    ' the existing registration date and ErgDatas expiry are kept.
                    RegOnlineExpDateDateTimePicker.Text = LBExpiryDateDateTimePicker.Text
                    RegSoftTypeTextBox.Text = LBSoftPlanTextBox.Text
                    RegSoftNameTextBox.Text = LogInFrm.Label17.Text

                    LBCusT1TextBox.Text = RegBusinessNameTextBox1.Text & ", " & RegBusinessAddressTextBox1.Text & ", " & RegCountryTextBox1.Text & ", " & RegMobileTextBox1.Text
                    RegPermissionTextBox.Text = "Licensed"
                    RegCDKeyTextBox.Text = TextBox1.Text
                    ' The PC code is rewritten from RegSysIDTextBox rather than from
                    ' LogInFrm.SystemCode, which the check above compared.
                    LBRegPCCodeTextBox.Text = RegSysIDTextBox.Text
                    LBRegEmailIDTextBox.Text = RegEmailTextBox.Text
                    LBCDKeyStatusTextBox.Text = "Registred"
                    RGEmailTextBox.Text = RegEmailTextBox.Text
                    RGCdKeyTextBox.Text = TextBox1.Text
                    Me.Validate()
                    Me.RegData2018BindingSource.EndEdit()
                    Me.RegData2018TableAdapter.Update(Me.QuarotixDataSet)
                    Me.Validate()
                    Me.LicenBank2018BindingSource.EndEdit()
                    Me.LicenBank2018TableAdapter.Update(Me.QuarotixDataSet)
                    Me.Validate()
                    Me.ErgDatasBindingSource.EndEdit()
                    Me.ErgDatasTableAdapter.Update(Me.RPDataDataSet)
                    MsgBox("Successfully Updated Registration. Please Re-Open Application ")
                    End
                Else
                    MsgBox("Please Enter Valid Informations")
                End If

            End If

        End If
    End Sub

    Private Sub RegisterApp_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Doubling single quotes keeps the values inside the filter's string literals; a code of
        ' ab'c becomes 'ab''c'.
        Me.ErgDatasBindingSource.Filter = "RGSysid = '" & Replace(LogInFrm.SystemCode.Text, "'", "''") & "'and RGEmail ='" & Replace(LogInFrm.RGEmailTextBox.Text, "'", "''") & "'"
        ' When LogInFrm's ServerStatus is not Online, RegData2018 stays unfiltered, and its
        ' current row is whichever one the binding source is positioned on.
        If LogInFrm.ServerStatus.Text = "Online" Then
            Me.RegData2018BindingSource.Filter = "RegSysID = '" & Replace(LogInFrm.SystemCode.Text, "'", "''") & "'and RegEmail ='" & Replace(LogInFrm.RGEmailTextBox.Text, "'", "''") & "'"
        End If
        ' New Registration
        If RegPermissionTextBox.Text = "Free" Or RegPermissionTextBox.Text = "FreeRegisterReq" Or RegPermissionTextBox.Text = "" Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
        ' Setting TextBox1 here pre-fills the key and raises TextChanged, which immediately
        ' narrows LicenBank2018 to that key.
        TextBox1.Text = RegCDKeyTextBox.Text

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Each keystroke re-filters the licence rows to an exact match. For example, typing O'K
        ' produces LBCDKey = 'O''K'.
        Me.LicenBank2018BindingSource.Filter = "LBCDKey = '" & Replace(TextBox1.Text, "'", "''") & "'"
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Button3 and Button4 only reveal the tab control and switch between tab index 1 and tab
        ' index 0.
        TabControl1.Visible = True
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TabControl1.Visible = True
        TabControl1.SelectedIndex = 0
    End Sub
End Class
