''' <summary>
''' Creates new company databases and launches the backup tool, from a borderless window that can be
''' dragged by Panel2. On load it lists the files in the Data folder. One action copies the fixed
''' template RPData.accdb to a new company file. Another copies a company chosen from the list to a
''' new name. The Home, New and Edit buttons switch TabControl1 pages, and each page's Enter handler
''' recolors the buttons. The three mouse handlers share the drag state, and each create handler
''' rebuilds the two path boxes before copying.
''' </summary>
Public Class CompanyMaster

    ''' <summary>
    ''' MouseDown sets this and MouseUp clears it, and MouseMove only repositions the form while it
    ''' is True.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' Horizontal offset from the form's left edge to the cursor, captured at MouseDown.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove

        If drag Then
            ' Subtracting the captured offset keeps the grabbed point under the cursor. For
            ' example, with Left at 100 and the press at screen X 130, mousex is 30, so a cursor
            ' at 200 puts Left at 170.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If

    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown

        drag = True
        ' Screen coordinates from Cursor.Position are used instead of e.X, so the offset matches
        ' the values read in MouseMove.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp

        drag = False
        ' Redraws the form once dragging stops.
        Me.Refresh()

    End Sub
    Private Sub CompanyMaster_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim str2 As String
        ' Every path is built under the executable's folder, so the Data folder moves with the
        ' installation.
        Dim Info As String = My.Application.Info.DirectoryPath

        '--------------it's used for locate database in sub computer also----------------

        '-----------this is for main data file-----------
        maindatalink.Text = (Info + "\Data\EMTData\RPData.accdb")

        '---------this is data to file------------
        ToDataLink.Text = (Info + "\Data\" & NewCompanyName.Text & ".accdb")
        '-----------------data path-------
        str2 = My.Application.Info.DirectoryPath

        ' The create handlers recompute maindatalink and ToDataLink before copying, so the values
        ' set here only fill the boxes.
        DataPath.Text = (Info + "\Data\")

        ' Insert code to set value of Text to the folder.

        Dim folder As String = DataPath.Text
        ' GetFiles returns only files directly in Data, not subfolders such as EMTData. It throws
        ' DirectoryNotFoundException if Data is absent.
        Dim fileEntries() As String = System.IO.Directory.GetFiles(folder)
        For Each fileName As String In fileEntries
            ' Both lists get the same extension-less names. The copy handler turns a selected name
            ' back into a path by adding ".accdb".
            CompanyList.Items.Add(System.IO.Path.GetFileNameWithoutExtension(fileName))
            ListBox1.Items.Add(System.IO.Path.GetFileNameWithoutExtension(fileName))
        Next fileName

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub NewCompanyName_TextChanged(sender As System.Object, e As System.EventArgs) Handles NewCompanyName.TextChanged

    End Sub

    Private Sub NewCompanyName_LostFocus(sender As System.Object, e As System.EventArgs) Handles NewCompanyName.LostFocus

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)


    End Sub

    Private Sub Button2_Click_1(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub CompanyMaster_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        '-----------------form control setting-----------
        RectangleShape2.Width = Me.Width
        ' Runs on every activation, stretching the shape over the whole form from its top-left
        ' corner.
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub HomeBtn_Click(sender As System.Object, e As System.EventArgs) Handles HomeBtn.Click
        ' Pages 0, 1 and 2 correspond to Home, New and Edit, and each page's Enter handler
        ' highlights the matching button.
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub TabPage1_Click(sender As System.Object, e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TabPage1_Enter(sender As Object, e As System.EventArgs) Handles TabPage1.Enter
        ' Olive marks the button of the page being entered, and the other two are reset to Teal.
        HomeBtn.BackColor = System.Drawing.Color.Olive
        NewBtn.BackColor = System.Drawing.Color.Teal
        EditBtn.BackColor = System.Drawing.Color.Teal

    End Sub

    Private Sub NewBtn_Click(sender As System.Object, e As System.EventArgs) Handles NewBtn.Click
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub EditBtn_Click(sender As System.Object, e As System.EventArgs) Handles EditBtn.Click
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub TabPage2_Click(sender As System.Object, e As System.EventArgs) Handles TabPage2.Click
    End Sub

    Private Sub TabPage2_Enter(sender As Object, e As System.EventArgs) Handles TabPage2.Enter
        HomeBtn.BackColor = System.Drawing.Color.Teal
        NewBtn.BackColor = System.Drawing.Color.Olive
        EditBtn.BackColor = System.Drawing.Color.Teal
    End Sub

    Private Sub TabPage3_Click(sender As System.Object, e As System.EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub TabPage3_Enter(sender As Object, e As System.EventArgs) Handles TabPage3.Enter
        HomeBtn.BackColor = System.Drawing.Color.Teal
        NewBtn.BackColor = System.Drawing.Color.Teal
        EditBtn.BackColor = System.Drawing.Color.Olive
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()


    End Sub


    Private Sub LoginBtn_Click(sender As System.Object, e As System.EventArgs) Handles LoginBtn.Click
        '--------------remove extra charactor from newcompanname----------------
        NewCompanyName.Text = Replace(NewCompanyName.Text, "\", "")
        ' The removals leave a bare file name with no path separators or dots. For example, "A.B &
        ' Co" becomes "ABCo".
        NewCompanyName.Text = Replace(NewCompanyName.Text, " ", "")
        NewCompanyName.Text = Replace(NewCompanyName.Text, ".", "")
        NewCompanyName.Text = Replace(NewCompanyName.Text, "&", "")
        NewCompanyName.Text = Replace(NewCompanyName.Text, "/", "")
        NewCompanyName.Text = Replace(NewCompanyName.Text, "_", "")
        NewCompanyName.Text = Replace(NewCompanyName.Text, "-", "")

        NewCompanyName.Text = Replace(NewCompanyName.Text, " ", "")

        '--------------end remove extra charactor from newcompanname----------------
        Dim Info As String = My.Application.Info.DirectoryPath
        '--------------it's used for locate database in sub computer also----------------
        '-----------this is for main data file-----------
        maindatalink.Text = (Info + "\Data\EMTData\RPData.accdb")
        '---------this is data to file------------
        ToDataLink.Text = (Info + "\Data\" & NewCompanyName.Text & ".accdb")

        ' Checked after stripping, so a name made only of removed characters counts as empty and
        ' nothing is copied.
        If NewCompanyName.Text <> "" Then
            ' AllDialogs shows the Windows progress and overwrite prompts, and DoNothing means a
            ' cancel in those dialogs raises no exception.
            FileIO.FileSystem.CopyFile(maindatalink.Text, ToDataLink.Text, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            ' After the message, End stops the entire application at once.
            MsgBox("Successfully Created")
            End
        Else
            MsgBox("Please Enter New Company Name")
        End If
    End Sub

    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        '--------------remove extra charactor from newcompanname----------------
        CopyNewCompany.Text = Replace(CopyNewCompany.Text, "\", "")
        ' Same stripping as the new-company handler, applied to the target name only. The selected
        ' source name is used unchanged.
        CopyNewCompany.Text = Replace(CopyNewCompany.Text, " ", "")
        CopyNewCompany.Text = Replace(CopyNewCompany.Text, ".", "")
        CopyNewCompany.Text = Replace(CopyNewCompany.Text, "&", "")
        CopyNewCompany.Text = Replace(CopyNewCompany.Text, "/", "")
        CopyNewCompany.Text = Replace(CopyNewCompany.Text, "_", "")
        CopyNewCompany.Text = Replace(CopyNewCompany.Text, "-", "")

        CopyNewCompany.Text = Replace(CopyNewCompany.Text, " ", "")

        '--------------end remove extra charactor from newcompanname----------------
        Dim Info As String = My.Application.Info.DirectoryPath
        '--------------it's used for locate database in sub computer also----------------
        '-----------this is for main data file-----------
        maindatalink.Text = (Info + "\Data\" & CompanyList.Text & ".accdb")
        '---------this is data to file------------
        ToDataLink.Text = (Info + "\Data\" & CopyNewCompany.Text & ".accdb")

        ' Both the source selection and the cleaned target name must be non-empty. A source name
        ' typed into CompanyList that does not match a file makes CopyFile throw.
        If CompanyList.Text <> "" And CopyNewCompany.Text <> "" Then
            ' Same dialog options as the template copy, with an existing company file as the
            ' source.
            FileIO.FileSystem.CopyFile(maindatalink.Text, ToDataLink.Text, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
            MsgBox("Successfully Created")
            End
        Else
            MsgBox("Pleas Fill Compleatly.")
        End If

    End Sub

    Private Sub Button2_Click_2(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        '-----------Browser Backup exicute here----
        Dim Info As String = My.Application.Info.DirectoryPath
        ' The path is stored in a text box on the MenueRetailFrm default instance and read back as
        ' the file name below.
        MenueRetailFrm.BackupLink.Text = (Info + "\RPBackupAndRestore.exe")

        '-----------------------------------------Run startinfo process-----

        Dim startInfo As New ProcessStartInfo()
        Dim backupProcess As New Process()

        With startInfo
            .FileName = MenueRetailFrm.BackupLink.Text
            .UseShellExecute = True
            .WindowStyle = ProcessWindowStyle.Normal
            ' With UseShellExecute True, the runas verb asks Windows for elevation. If the user
            ' declines the prompt, Process.Start throws a Win32Exception.
            .Verb = "runas" ' request elevation
        End With
        ' End follows straight away, so this application exits without waiting for the backup
        ' tool.
        backupProcess = Process.Start(startInfo)
        End
    End Sub
End Class
