' A Windows form that lists, adds and renames manufacturer names stored through an OLE DB
' connection. Load points the table adapter at the connection string held in
' LoadingFrm.DataLinkFilal and fills ManufacturerMaster, which the binding source feeds to the
' bound controls. Adding and renaming save through TableAdapterManager, and renaming also rewrites
' matching names in the Main and ItemMaster tables. After either succeeds, every control is
' disposed and rebuilt and Load runs again, so the form shows freshly loaded data. Dragging Panel2
' moves the window, and three buttons switch tabs and highlight themselves.
Imports System.Data.OleDb
Imports Microsoft.Win32

Public Class ManufacturerFrm

    Dim provider As String
    Dim dataFile As String
    Dim connString As String
    Dim myConnection As New OleDbConnection
    ''' <summary>
    ''' Drag state shared by the three Panel2 mouse handlers: drag is true only between MouseDown
    ''' and MouseUp, and mousex/mousey hold the cursor's offset from the form's top-left corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If drag Then

            ' The offset from MouseDown is kept fixed; for example, with Left 100 and the cursor
            ' pressed at X 130, mousex is 30, so moving the cursor to X 200 puts Left at 170.
            Me.Top = System.Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = System.Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = System.Windows.Forms.Cursor.Position.X - Me.Left
        mousey = System.Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp

        drag = False
        Me.Refresh()
    End Sub
    Private Sub ManufacturerMasterBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ManufacturerMasterBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's pending value, EndEdit pushes it into the current
        ' dataset row, and only then does UpdateAll write the changes to the database.
        Me.Validate()
        Me.ManufacturerMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub
    Private Sub ManufacturerFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Regkey As String
        Regkey = "HKEY_CURRENT_USER\Control Panel\International"
        ' Writes the current user's short date format as day/month/year on every load; the value
        ' is stored in the user's profile, not only for this program.
        Registry.SetValue(Regkey, "sShortDate", "dd/MM/yyyy")
        ' The adapter must get the connection string before Fill runs, or Fill would use the
        ' designer's connection.
        ManufacturerMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ManufacturerMasterTableAdapter.Fill(Me.RPDataDataSet.ManufacturerMaster)
    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        If TextBox1.Text = "" Then
            Exit Sub
        End If
        If TextBox1.Text <> "" Then
            ' Quotes are doubled for the filter literal, so O'Neil becomes 'O''Neil'. If a row
            ' with this exact name exists, the bound ManufactNameTextBox shows it. Empty text
            ' returns above without saving.
            Me.ManufacturerMasterBindingSource.Filter = "ManufactName = '" & Replace(TextBox1.Text, "'", "''") & "'"
        End If
       
        ' Compares without regard to case, so ACME counts as an existing Acme.
        If String.Compare(ManufactNameTextBox.Text, TextBox1.Text, True) = 0 Then
            MsgBox("This Rack Already Exist")
            ' RectangleShape2 is stretched from the form's corner to cover the whole window after
            ' each action.
            RectangleShape2.Width = Me.Width
            RectangleShape2.Height = Me.Height
            RectangleShape2.Left = 0
            RectangleShape2.Top = 0
        Else
            ' AddNew appends a blank row and makes it current, so the bound ManufactNameTextBox
            ' now edits the new row before it is committed and saved.
            Me.ManufacturerMasterBindingSource.AddNew()
            ManufactNameTextBox.Text = TextBox1.Text
            Me.Validate()
            Me.ManufacturerMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
            MsgBox("New Manufacturar Created")
            ' Disposing, clearing and rerunning InitializeComponent rebuilds every control, and
            ' calling Load refills the dataset, so the filter and the new row's edit state start
            ' fresh.
            DisposeOldControls()
            Me.Controls.Clear()

            InitializeComponent()

            ManufacturerFrm_Load(e, e)
            RectangleShape2.Width = Me.Width
            RectangleShape2.Height = Me.Height
            RectangleShape2.Left = 0
            RectangleShape2.Top = 0
        End If

    End Sub

    Private Sub DisposeOldControls()
        ' Runs backwards because disposing a control removes it from Controls, which would shift
        ' later indices under a forward loop.
        For i As Integer = Controls.Count - 1 To 0 Step -1
            Controls(i).Dispose()
        Next
        If components IsNot Nothing Then components.Dispose()
    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        ' Exact, case-sensitive comparison, unlike the case-insensitive check when adding.
        If ManufactNameTextBox.Text = EditManufact.Text Then
            MsgBox("This Rack Already Exist")
            RectangleShape2.Width = Me.Width
            RectangleShape2.Height = Me.Height
            RectangleShape2.Left = 0
            RectangleShape2.Top = 0
        Else
            Dim ManufactPrevious As String = EditManufact.Text
            Dim ManufactCurrent As String = ManufactNameTextBox1.Text

            ' Each table update opens its own connection from the same string; on an error it
            ' closes, shows the message and returns, so a failure in the ItemMaster update comes
            ' after the Main update has already run.
            Dim myConnection As OleDbConnection = New OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")

            Dim myCommand As New OleDbCommand("Update Main Set MManufactureerer=@a where MManufactureerer=@b", myConnection)
            Dim i As Integer
            Try
                myConnection.Open()
                ' OLE DB binds parameters by position, not by name, so the first value added fills
                ' @a (the SET value) and the second fills @b (the WHERE match).
                myCommand.Parameters.AddWithValue("MManufactureerer", ManufactPrevious)
                myCommand.Parameters.AddWithValue("MManufactureerer", ManufactCurrent)
                i = myCommand.ExecuteNonQuery
            Catch ex As Exception
                myConnection.Close()
                MsgBox(ex.Message)
                Exit Sub
            End Try

            myConnection.Close()

            Dim myConnection2 As OleDbConnection = New OleDbConnection(LoadingFrm.DataLinkFilal.Text & ";Persist Security Info=True")

            Dim myCommand2 As New OleDbCommand("Update ItemMaster Set ItemManufactureer=@a where ItemManufactureer=@b", myConnection2)
            Dim i2 As Integer
            Try
                myConnection2.Open()
                myCommand2.Parameters.AddWithValue("ItemManufactureer", ManufactPrevious)
                myCommand2.Parameters.AddWithValue("ItemManufactureer", ManufactCurrent)
                i2 = myCommand2.ExecuteNonQuery
            Catch ex As Exception
                myConnection2.Close()
                MsgBox(ex.Message)
                Exit Sub
            End Try

            myConnection2.Close()

            ' After both tables are rewritten, the bound row's name is set from EditManufact and
            ' saved through the dataset before the form is rebuilt.
            ManufactNameTextBox.Text = EditManufact.Text
            Me.Validate()
            Me.ManufacturerMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
            MsgBox("Successfully Updated")
            DisposeOldControls()
            Me.Controls.Clear()
            InitializeComponent()
            ManufacturerFrm_Load(e, e)
            RectangleShape2.Width = Me.Width
            RectangleShape2.Height = Me.Height
            RectangleShape2.Left = 0
            RectangleShape2.Top = 0
        End If
    End Sub

    Private Sub HomeBtn_Click(sender As Object, e As EventArgs) Handles HomeBtn.Click
        ' Tab index 0 is the home page, 1 the new-entry page and 2 the page opened by Button1.
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TabPage1_Enter(sender As Object, e As EventArgs) Handles TabPage1.Enter
        ' Each Enter handler colours the button for its own tab Olive and the rest DarkSlateGray;
        ' DeleteBtn has no tab here, so it stays DarkSlateGray.
        HomeBtn.BackColor = Color.Olive
        NewBtn.BackColor = Color.DarkSlateGray
        Button1.BackColor = Color.DarkSlateGray
        DeleteBtn.BackColor = Color.DarkSlateGray
    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub TabPage2_Enter(sender As Object, e As EventArgs) Handles TabPage2.Enter
        HomeBtn.BackColor = Color.DarkSlateGray
        NewBtn.BackColor = Color.Olive
        Button1.BackColor = Color.DarkSlateGray
        DeleteBtn.BackColor = Color.DarkSlateGray
    End Sub

    Private Sub TabPage3_Click(sender As Object, e As EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub TabPage3_Enter(sender As Object, e As EventArgs) Handles TabPage3.Enter
        HomeBtn.BackColor = Color.DarkSlateGray
        NewBtn.BackColor = Color.DarkSlateGray
        Button1.BackColor = Color.Olive
        DeleteBtn.BackColor = Color.DarkSlateGray
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' Clearing the search box removes the filter.
        If SearchText2.Text <> "" Then
            ' The % wildcards on both sides give a substring match, and quotes are doubled as in
            ' SaveBtn_Click.
            Me.ManufacturerMasterBindingSource.Filter = "ManufactName Like '%" & Replace(SearchText2.Text, "'", "''") & "%'"
        Else
            Me.ManufacturerMasterBindingSource.RemoveFilter()
        End If
    End Sub

    Private Sub ManufacturerFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated repeats the stretch so the shape still covers the form after it is shown or
        ' reactivated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Refills ItemFrm's manufacturer table before closing so that form sees names added or
        ' renamed here.
        ItemFrm.ManufacturerMasterTableAdapter.Fill(ItemFrm.RPDataDataSet.ManufacturerMaster)
        Me.Close()
    End Sub
End Class
