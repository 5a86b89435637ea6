' Manages image attachments in the Attach table, filtered to the voucher or ledger head of
' whichever other form is open. On load, both table adapters take the connection string held on
' LoadingFrm, the data set is filled, and AttachBindingSource is narrowed by voucher number and
' title, or by head and title. AttachBtn loads a chosen image and adds a row tagged from the text
' boxes, which stays unsaved until SaveBtn or the navigator save item runs UpdateAll. Panel2 works
' as a handle for dragging the form.
Imports System.IO
Public Class DocumentsFrm
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Dim imgName As String
    Dim daImage As OleDb.OleDbDataAdapter
    Dim dsImage As DataSet
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' With the stored offsets, moving the cursor to (520,310) puts the form at Left 420
            ' and Top 260, so the grip point stays under the cursor.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    ''' <summary>
    ''' Stores the cursor's offset from the form's corner. For example, pressing at screen (500,300)
    ''' with the form at Left 400 and Top 250 gives offsets 100 and 50.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub AttachBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles AttachBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.AttachBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub DocumentsFrm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Writes a day/month/year short date pattern into the current user's registry settings
        ' before any data is loaded.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        LedgerNamesMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        AttachTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text

        Me.LedgerNamesMasterTableAdapter.Fill(Me.RPDataDataSet.LedgerNamesMaster)
        Me.AttachTableAdapter.Fill(Me.RPDataDataSet.Attach)

        ' If this and the LedgerFrm check both hold, the later filter replaces this one. Text box
        ' values go inside the quotes as typed.
        If MainTransaction.Visible Or PaymentFrm2.Visible Then
            AttachBindingSource.Filter = "AtcVcNo ='" & AtcVcnoTxt.Text & "'and AtcVcTittle ='" & AttachVcTittle.Text & "'"
        End If


        If LedgerFrm.Visible Then
            AttachBindingSource.Filter = "AtcHead ='" & AttachHead.Text & "'and AtcVcTittle ='" & AttachVcTittle.Text & "'"

        End If


    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub DocumentsFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub AttachBtn_Click(sender As Object, e As EventArgs) Handles AttachBtn.Click
        Try

            Dim f As FileDialog = New OpenFileDialog
            f.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
            If f.ShowDialog = DialogResult.OK Then
                imgName = f.FileName
                ' The Bitmap constructor throws ArgumentException for a file it cannot read as an
                ' image. Both catch blocks exit before any row is added, and Cancel exits as well.
                Dim objImage As New Bitmap(imgName)
                PictureBox1.Image = objImage
            Else
                Exit Sub
            End If
            f = Nothing

        Catch ex As ArgumentException

            imgName = " " 'clear the variable
            MessageBox.Show(ex.Message.ToString)
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString)
            Exit Sub
        End Try
        AttachBindingSource.AddNew()
        ' Cells 2, 3 and 4 are found by position, so they depend on the grid's column order.
        AttachDataGridView.CurrentRow.Cells(2).Value = AtcVcnoTxt.Text
        AttachDataGridView.CurrentRow.Cells(3).Value = AttachVcTittle.Text
        AttachDataGridView.CurrentRow.Cells(4).Value = AttachHead.Text
        AtcAttachPictureBox.Image = PictureBox1.Image
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' Any error jumps to L0 and shows its description, so "Saved" shows only when UpdateAll succeeded.
        On Error GoTo L0
        Me.Validate()
        Me.AttachBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        ' Reloads Attach after the update so the grid shows the stored rows.
        Me.AttachTableAdapter.Fill(Me.RPDataDataSet.Attach)
        MsgBox("Saved")
        Exit Sub
L0:
        MsgBox(Err.Description)
    End Sub

    Private Sub DelBtn_Click(sender As Object, e As EventArgs) Handles DelBtn.Click
        ' If RemoveCurrent fails, control jumps to L0 and the sub ends without a message. Errors
        ' after the removal go to L1, show their description, then fall through L0.
        On Error GoTo L0
        AttachBindingSource.RemoveCurrent()
        On Error GoTo L1
        Me.Validate()
        Me.AttachBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
        MsgBox("Deleted")
        Exit Sub
L1:
        MsgBox(Err.Description)
L0:
    End Sub


    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Dim f As FileDialog = New SaveFileDialog
        f.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
        Dim anyImage As Image = AtcAttachPictureBox.Image
        ' When no attachment image is shown, nothing is exported and no dialog opens.
        If anyImage Is Nothing Then Exit Sub

        If f.ShowDialog() = DialogResult.OK Then
            anyImage.Save(f.FileName)
        End If
    End Sub

    Private Sub PrintBtn_Click(sender As Object, e As EventArgs) Handles PrintBtn.Click
    End Sub

    Private Sub HeadCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles HeadCombo.SelectedIndexChanged
        ' The head text is copied only while the combo is visible.
        If HeadCombo.Visible = True Then
            AttachHead.Text = HeadCombo.Text
        End If
    End Sub

    Private Sub SrchBtn_Click(sender As Object, e As EventArgs) Handles SrchBtn.Click
        ' A leading % alone makes voucher and title match values ending in the typed text, so "12"
        ' matches "A12" but not "120". The head matches anywhere, and empty boxes match every row.
        AttachBindingSource.Filter = "AtcVcNo Like '%" & AtcVcnoTxt.Text & "'and AtcVcTittle Like '%" & AttachVcTittle.Text & "'and AtcHead Like '%" & HeadCombo.Text & "%'"

    End Sub

End Class
