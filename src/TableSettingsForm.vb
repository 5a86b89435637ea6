' Edits the MainLastINV table through a bound dataset. On load the adapter is pointed at
' LoadingFrm's connection text and filled. The save button, the save-and-close button and the
' print link each commit the pending edit and push dataset changes through TableAdapterManager.
' Three mouse handlers on TittleHead share drag state to move the window.
Imports Microsoft.Win32

Public Class TableSettingsForm
    Private Sub MainLastINVBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles MainLastINVBindingNavigatorSaveItem.Click
        ' Validate and EndEdit write the control's pending value into the current row, so
        ' UpdateAll sees the last edited field.
        Me.Validate()
        Me.MainLastINVBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
    End Sub

    Private Sub TableSettingsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the current user's short date format in the registry on every load.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' The connection string is set before Fill, so the table loads from the chosen database.
        Me.MainLastINVTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.MainLastINVTableAdapter.Fill(Me.RPDataDataSet.MainLastINV)

    End Sub

    ''' <summary>
    ''' Set on MouseDown and cleared on MouseUp; mousex and mousey hold the cursor's offset from the
    ''' form's top-left corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub TittleHead_MouseMove(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseMove
        If drag Then
            ' Example: with Left 100 and the cursor at X 130 on press, mousex is 30; a cursor at
            ' 200 gives Left 170, keeping the grip point under the cursor.
            Top = Windows.Forms.Cursor.Position.Y - mousey
            Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub TittleHead_MouseDown(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Left
        mousey = Windows.Forms.Cursor.Position.Y - Top
    End Sub

    Private Sub TittleHead_MouseUp(sender As Object, e As MouseEventArgs) Handles TittleHead.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub MOPMixButton_Click(sender As Object, e As EventArgs) Handles MOPMixButton.Click
        Me.Validate()
        Me.MainLastINVBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        MsgBox("Saved")
        Me.Close()
    End Sub

    Private Sub TableSettingsForm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Resizes the shape to the form's full size on each activation.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
        Me.BackColor = Color.White
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.Validate()
        Me.MainLastINVBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        QuickPrintFrm.MdiParent = Form1
        QuickPrintFrm.Show()
        QuickPrintFrm.MainBindingSource.Filter = "MPurInv = '0'"
        QuickPrintFrm.MainSingleBindingSource.Filter = "MSPurInv = '0'"
        ' Doubling apostrophes keeps the label text a valid quoted filter literal.
        QuickPrintFrm.MainLastINVBindingSource.Filter = "LastInvVoucherMode = '" + LastInvVoucherModeLabel2.Text.Replace("'", "''") + "'"
    End Sub

    Private Sub ViewPerTimer_Tick(sender As Object, e As EventArgs)

    End Sub

    Private Sub PrintPreviewOnSaveComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PrintPreviewOnSaveComboBox.SelectedIndexChanged
        ' Exact text match, so only this option shows the print link.
        If PrintPreviewOnSaveComboBox.Text = "Quick Invoice Roll Print 1" Then
            LinkLabel1.Visible = True
        Else
            LinkLabel1.Visible = False
        End If
    End Sub
End Class
