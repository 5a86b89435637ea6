' Shows table TB in an editable grid in a window that the user can drag by Panel2, and writes
' edits back to the database on Save. On load it sets the user's short-date format, points the
' table adapter at the connection string held in LoadingFrm, fills the dataset, then formats grid
' columns 1 to 3 from Form1's decimal-places setting.
Imports Microsoft.Win32

Public Class PNLfrm2
    ''' <summary>
    ''' Set by MouseDown and cleared by MouseUp; MouseMove moves the form only while this is true.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' Stores the cursor's offset from the form's corner so the form keeps the same grab point:
        ' with the cursor at X=500 and Left=300, mousex is 200, and moving the cursor to 600 sets
        ' Left to 400.
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub TBBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TBBindingNavigatorSaveItem.Click
        ' Commits the pending cell edit and ends the binding edit so UpdateAll sees every change
        ' in RPDataDataSet.
        Me.Validate()
        Me.TBBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub PNLfrm2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Changes the current user's Windows short-date format, which affects other programs as
        ' well as this form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        Me.TBTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.TBTableAdapter.Fill(Me.RPDataDataSet.TB)
        ' From here any error, such as the grid having fewer than four columns, jumps to L0 and
        ' skips the remaining formatting.
        On Error GoTo L0
        ' Only "2" to "5" change the format; any other value leaves the columns as they were.
        If Form1.DecimalPlTextBox.Text = "2" Then
            TBDataGridView.Columns(1).DefaultCellStyle.Format = "N2"
            TBDataGridView.Columns(2).DefaultCellStyle.Format = "N2"
            TBDataGridView.Columns(3).DefaultCellStyle.Format = "N2"
        End If
        If Form1.DecimalPlTextBox.Text = "3" Then
            TBDataGridView.Columns(1).DefaultCellStyle.Format = "N3"
            TBDataGridView.Columns(2).DefaultCellStyle.Format = "N3"
            TBDataGridView.Columns(3).DefaultCellStyle.Format = "N3"
        End If
        If Form1.DecimalPlTextBox.Text = "4" Then
            TBDataGridView.Columns(1).DefaultCellStyle.Format = "N4"
            TBDataGridView.Columns(2).DefaultCellStyle.Format = "N4"
            TBDataGridView.Columns(3).DefaultCellStyle.Format = "N4"
        End If
        If Form1.DecimalPlTextBox.Text = "5" Then
            TBDataGridView.Columns(1).DefaultCellStyle.Format = "N5"
            TBDataGridView.Columns(2).DefaultCellStyle.Format = "N5"
            TBDataGridView.Columns(3).DefaultCellStyle.Format = "N5"
        End If
L0:
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
    End Sub

    Private Sub PNLfrm2_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Runs on each activation, so the shape is resized to cover the whole form from its
        ' top-left corner.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub PNLfrm2_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.Escape) Then
            ' Calls Button4's handler, so Escape closes the form the same way the button does.
            Button4_Click(sender, e)
        End If
    End Sub
End Class
