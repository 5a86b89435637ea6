Imports System.IO

Public Class InvoiceDesigns

    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Lists the templates, each time the kept dialog is shown, the way the print form that opened it
    ''' reads them: every .rdlc file of <program folder>\Templates\Invoices (PmtRptPrintForm: \Templates\Vouchers),
    ''' by name without extension. A missing folder leaves the list empty.
    ''' </summary>
    Private Sub InvoiceDesigns_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        Dim folder As String = String.Concat(My.Application.Info.DirectoryPath, If(TypeOf Form1.ActiveMdiChild Is PmtRptPrintForm, "\Templates\Vouchers", "\Templates\Invoices"))
        FolderLabel.Text = "Templates in " & folder
        ListBox1.Items.Clear()
        On Error GoTo L0
        For Each foundFile As String In Directory.GetFiles(folder, "*.rdlc")
            ListBox1.Items.Add(Path.GetFileNameWithoutExtension(foundFile))
        Next
L0:
    End Sub

    ' The chosen template becomes the one of the print form that opened the dialog.
    Private Sub OKBtn_Click(sender As Object, e As EventArgs) Handles OKBtn.Click, ListBox1.DoubleClick
        If ListBox1.SelectedItem Is Nothing Then Exit Sub
        If TypeOf Form1.ActiveMdiChild Is PmtRptPrintForm Then
            PmtRptPrintForm.ComboBox2.Text = ListBox1.Text
        Else
            PurchasePrintFrm.ComboBox2.Text = ListBox1.Text
        End If
        Me.Close()
    End Sub
End Class
