Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TouchForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ItemCodeLabel2 As System.Windows.Forms.Label
    Friend WithEvents ItemNameLabel1 As System.Windows.Forms.Label
    Friend WithEvents ItemSalePriceTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox1 holds a number that Button2 and Button3 step by one. Val reads empty or non-numeric
    ''' text as 0 and stops at the first non-numeric character, so "3abc" counts as 3.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ItemImagePictureBox As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Class-level Dim makes these fields Private, and they are shared with the other part of this
    ''' class. The flag starts as False, so no drag is in progress until it is set.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' These coordinates start at 0. They hold meaningful values only while the drag flag is True.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' The connection strings are copied from LoadingFrm before the Fill calls, so both tables load
    ''' from the database named there rather than the designer's connection.
    ''' </summary>
    Private Sub TouchForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ItemMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.CategoryMasterTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ItemMasterTableAdapter.Fill(Me.RPDataDataSet.ItemMaster)
        Me.CategoryMasterTableAdapter.Fill(Me.RPDataDataSet.CategoryMaster)
    End Sub

    ''' <summary>
    ''' Validate commits a pending edit in the focused control, and EndEdit pushes the current row
    ''' into the dataset. Only then does UpdateAll see every change and write all modified tables
    ''' back.
    ''' </summary>
    Private Sub ItemMasterBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemMasterBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ItemMasterBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
    End Sub

    ''' <summary>
    ''' Puts the chosen item into the voucher's search, in the voucher's search mode, and lets
    ''' MainTransaction's EnterTimer add it with this form's quantity and price.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, GridControl1.DoubleClick
        ' With no current row, such as after a filter matches nothing, nothing is sent to
        ' MainTransaction.
        If ItemMasterBindingSource.Current Is Nothing Then Exit Sub
        MainTransaction.Activate()
        ' Only "Smart Search" mode gets the item name. Every other mode gets the item code.
        If MainTransaction.ItemSearchModeComboBox.Text = "Smart Search" Then
            MainTransaction.SearchText2.Text = ItemNameLabel1.Text
        Else
            MainTransaction.SearchText2.Text = ItemCodeTextBox.Text
        End If
        MainTransaction.SearchText2.Focus()
        MainTransaction.EnterTimer.Enabled = True
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' There is no lower bound. "5" becomes 4, and empty text becomes -1.
        TextBox1.Text = Val(TextBox1.Text) - 1
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TextBox1.Text = Val(TextBox1.Text) + 1
    End Sub

    ''' <summary>
    ''' Typing in the category box and clicking the category grid both apply an exact-match filter
    ''' on ItemCategory. Single quotes are doubled so that a name like Kid's Wear becomes 'Kid''s
    ''' Wear' inside the filter expression.
    ''' </summary>
    Private Sub CategoryNameTextBox_TextChanged(sender As Object, e As EventArgs) Handles CategoryNameTextBox.TextChanged, CategoryMasterDataGridView.CellClick, CategoryMasterDataGridView.CellContentClick
        ItemMasterBindingSource.Filter = "ItemCategory = '" & CategoryNameTextBox.Text.Replace("'", "''") & "'"
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        Dim s As String = SearchText2.Text.Replace("'", "''")
        ' Smart and code modes match the text anywhere in the field, while barcode mode needs the
        ' whole code. A mode text matching none of these leaves the previous filter in place.
        If ItemSearchModeComboBox.Text = "Smart Search" Then ItemMasterBindingSource.Filter = "ItemName Like '%" & s & "%'"
        If ItemSearchModeComboBox.Text = "Item Code Search" Then ItemMasterBindingSource.Filter = "ItemCode Like '%" & s & "%'"
        If ItemSearchModeComboBox.Text = "Barcode Scan" Then ItemMasterBindingSource.Filter = "ItemCode = '" & s & "'"
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' This stores the cursor's offset from the form's top-left corner in screen coordinates.
        ' With the cursor at (500,300) and the form at Left 400, Top 250, the offset is 100 and
        ' 50.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the grabbed point under the cursor. Moving the
            ' cursor to (520,310) puts the form at Left 420, Top 260.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        ' Clearing the flag stops MouseMove from moving the form. Refresh then repaints it at its
        ' final position.
        drag = False
        Me.Refresh()
    End Sub
End Class
