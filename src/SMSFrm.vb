' Sends an SMS by building a query URL from settings fields and the chosen ledger's number, then
' pointing a browser control at it; a timer can trigger the same send once. On load, the ledger
' names and application settings tables are filled using a connection string taken from
' LoadingFrm. Panel1 holds the editable settings and is shown or hidden by the settings button,
' then saved through TableAdapterManager. Dragging Panel2 moves the form.
Imports System.Data.Sql
Imports System.Data.SqlClient

Public Class SMSFrm
    ''' <summary>
    ''' drag is set on MouseDown and cleared on MouseUp; mousex and mousey keep the cursor's offset
    ''' from the form's corner, so the grab point stays under the cursor (Left 100, cursor 130 gives
    ''' 30; cursor at 200 puts Left at 170).
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Int32
    Dim mousey As Int32

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag = True Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Refresh()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SMSFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets this Windows user's short date format to day-first, which also applies to other
        ' programs run by the same user.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' The connection strings must be replaced before the Fill calls below, or they would use
        ' the designer's connection.
        LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        ApplicationSettingsTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)
        Me.ApplicationSettingsTableAdapter.Fill(Me.RPDataDataSet.ApplicationSettings)
    End Sub

    Private Sub ApplicationSettingsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ApplicationSettingsBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ApplicationSettingsBindingSource.EndEdit()
        ' Validate and EndEdit push pending control edits into the data set first, so UpdateAll
        ' writes them.
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub LEDName_TextChanged(sender As Object, e As EventArgs)


    End Sub


    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The timer is stopped so it cannot fire a send after the form closes.
        AutoSendTimer.Enabled = False
        Me.Close()
    End Sub

    Private Sub SMSBtn_Click(sender As Object, e As EventArgs) Handles SMSBtn.Click
        ' Any error jumps to the end, skipping the remaining steps and showing the error.
        On Error GoTo L0
        Panel1.Visible = True

        ' CusTxt01 is used unescaped as the URL base and CusTxt02 is appended directly to it, so
        ' the base must end with the parameter name for that value. The other values are escaped,
        ' so a message "Hi & bye" becomes "Hi%20%26%20bye" and cannot split the query.
        TextBox1.Text = CusTxt01TextBox.Text + Uri.EscapeDataString(CusTxt02TextBox.Text) + "&password=" + Uri.EscapeDataString(CusTxt03TextBox.Text) + "&sms=" + Uri.EscapeDataString(MSGTXT.Text) + "&mobile=" + Uri.EscapeDataString(LedgerTct02TextBox.Text) + "&binary=0"
        Brouser.Navigate(TextBox1.Text)
        Panel1.Visible = False
        ' The form hides as soon as Navigate returns, without waiting for the server's reply, so
        ' failures the server reports are not shown here.
        Me.Hide()
        Exit Sub

L0:
        MsgBox("SMS not sent: " & Err.Description)
    End Sub

    Private Sub SettingsBtn_Click(sender As Object, e As EventArgs) Handles SettingsBtn.Click

        If Panel1.Visible = True Then
            Panel1.Visible = False
        Else
            Panel1.Visible = True
        End If

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Validate()
        Me.ApplicationSettingsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

        MsgBox("Saved")
        Panel1.Visible = False
    End Sub

    Private Sub SMSFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0


    End Sub

    Private Sub LedgerNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles LedgerNameTextBox.TextChanged

    End Sub

    Private Sub LEDName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LEDName.SelectedIndexChanged

    End Sub

    Private Sub AutoSendTimer_Tick(sender As Object, e As EventArgs) Handles AutoSendTimer.Tick
        ' Sends only once; the timer is stopped first, so it doesn't tick again while an error
        ' message from SMSBtn_Click is up.
        AutoSendTimer.Enabled = False
        SMSBtn_Click(sender, e)
    End Sub
End Class
