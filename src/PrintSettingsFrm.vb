''' <summary>
''' Lets the user edit MainLastINV rows and move the window by dragging Panel1. On load, the table
''' adapter uses the connection string from LoadingFrm and fills the dataset. The rows are then
''' filtered to the voucher mode of whichever print form is open. Both save buttons commit pending
''' edits and write them back through TableAdapterManager.
''' </summary>
Public Class PrintSettingsFrm
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    '=====two drole to move=====
    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        ' Keeps the offset captured on MouseDown. For example, Left 100 and a press at X 130 give
        ' mousex 30, so moving the cursor to 200 puts Left at 170.
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub
    '=====three drole to down the mose=====
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        drag = True
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub
    '=====four drole to up the mose=====
    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub MainLastINVBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles MainLastINVBindingNavigatorSaveItem.Click
        ' Without Validate and EndEdit, the last pending edit would not reach the dataset before
        ' UpdateAll.
        Me.Validate()
        Me.MainLastINVBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(RPDataDataSet)
    End Sub

    Private Sub PrintSettingsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This changes the current user's short date format for all of Windows, not just this
        ' form.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        Me.MainLastINVTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainLastINVTableAdapter.Fill(Me.RPDataDataSet.MainLastINV)
        If PurchasePrintFrm.Visible = True Then
            ' Doubling apostrophes keeps the quoted filter literal valid. If both print forms are
            ' visible, the next filter replaces this one.
            Me.MainLastINVBindingSource.Filter = "LastInvVoucherMode = '" + Replace(PurchasePrintFrm.InvTittleTextBox.Text, "'", "''") + "'"
        End If
        If PmtRptPrintForm.Visible = True Then
            Me.MainLastINVBindingSource.Filter = "LastInvVoucherMode = '" + Replace(PmtRptPrintForm.InvTittleTextBox.Text, "'", "''") + "'"
        End If

    End Sub

    Private Sub PrintSettingsFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    Private Sub SalesTabBtn_Click(sender As Object, e As EventArgs) Handles SalesTabBtn.Click
        Me.Validate()
        Me.MainLastINVBindingSource.EndEdit()
        ' Uses the same commit sequence as the navigator save item, then confirms.
        Me.TableAdapterManager.UpdateAll(RPDataDataSet)
        MsgBox("Saved")
    End Sub
End Class
