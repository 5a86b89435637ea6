' Startup form that picks the data folder and company database, then hands off to LogInFrm. Load
' reads the saved location mode and custom path from two text files on drive C, lists the files in
' the chosen folder as companies and builds the connection string in DataLinkFilal. LoginBtn_Click
' and SaveLocBtn_Click write those same files back, and Timer1 later reselects the company stored
' in ComTemp.txt. The borderless window is dragged through Panel2 using the drag flag and the
' mousex and mousey offsets.
Imports System.IO

Public Class LoadingFrm
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        ' The stored offset keeps the grab point under the cursor: with Left 100 and a press at
        ' cursor X 130, mousex is 30, so moving the cursor to X 200 puts Left at 170.
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' Offsets are taken in screen coordinates from the form's top-left corner so that
        ' MouseMove can subtract them from later cursor positions.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub LoadingFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any failure while reading the two settings files jumps to l0 and leaves LocType and
        ' CustomPathTXT as they were, so a first run with no files falls through to the Default
        ' mode below.
        On Error GoTo l0

        Dim objReader1 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader("c:\DordaFenDbLocMode.txt")
        Dim data1 As String
        data1 = objReader1.ReadLine()
        LocType.Text = data1
        objReader1.Close()
        Dim objReader2 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader("c:\DordaFenDbPath.txt")
        Dim data2 As String
        data2 = objReader2.ReadLine()
        CustomPathTXT.Text = data2
        objReader2.Close()
l0:
        ' Error trapping is switched off here, so from this point a missing folder or image file
        ' raises an exception out of Load.
        On Error GoTo 0
        If LocType.Text = "" Then LocType.Text = "Default"
        If LocType.Text = "Default" Then
            Dim appPath As String = My.Application.Info.DirectoryPath
            DataPath.Text = appPath & "\Data\"

            Dim dataFolder = DataPath.Text
            ' Every file in the folder becomes a company entry regardless of extension; for
            ' example Shop.accdb is listed as Shop, and the connection string adds .accdb back.
            For Each fi In Directory.GetFiles(dataFolder)

                CompanyList.Items.Add(Path.GetFileNameWithoutExtension(fi))

            Next
            ' This string is rebuilt in CompanyList_SelectedIndexChanged once a company is picked,
            ' so the value set here only holds until a selection is made.
            DataLinkFilal.Text = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & DataPath.Text & CompanyList.Text & ".accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            ' The brand name is prefixed to the existing label text each time this runs.
            LogInFrm.Label17.Text = BrandName.Text + LogInFrm.Label17.Text
            ' Only the Business Plus brand loads Logo.png, LoadingBG.jpg and icon.ico from the
            ' Ogol folder and applies them to this form and the default instances of LogInFrm,
            ' MenueRetailFrm and Form1, which share one Icon object.
            If BrandName.Text = "Business Plus" Then
                Label3.Visible = False
                ogolpath.Text = appPath & "\Ogol\"
                LogoPnl.BackgroundImage = Image.FromFile(ogolpath.Text & "Logo.png")
                LogInFrm.PictureBox1.Image = Image.FromFile(ogolpath.Text & "Logo.png")
                MenueRetailFrm.LogoPnl.BackgroundImage = Image.FromFile(ogolpath.Text & "Logo.png")
                Me.BackgroundImage = Image.FromFile(ogolpath.Text & "LoadingBG.jpg")
                LogInFrm.BackgroundImage = Image.FromFile(ogolpath.Text & "LoadingBG.jpg")

                Dim MyIcon As New Icon(ogolpath.Text & "icon.ico")
                Me.Icon = MyIcon
                LogInFrm.Icon = MyIcon
                Form1.Icon = MyIcon
                Form1.Text = BrandName.Text
            End If
        End If
        If LocType.Text = "Custom" Then

            Dim CusPath As String = CustomPathTXT.Text
            ' A trailing backslash is added so that the company name can be appended directly; for
            ' example C:\Db becomes C:\Db\ and company Shop gives C:\Db\Shop.accdb.
            DataPath.Text = CusPath & "\"

            Dim dataFolder = DataPath.Text
            For Each fi In Directory.GetFiles(dataFolder)

                CompanyList.Items.Add(Path.GetFileNameWithoutExtension(fi))

            Next
            DataLinkFilal.Text = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & DataPath.Text & CompanyList.Text & ".accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            LogInFrm.Label17.Text = BrandName.Text + LogInFrm.Label17.Text
            If BrandName.Text = "Business Plus" Then
                Label3.Visible = False
                ogolpath.Text = CusPath & "\Ogol\"
                LogoPnl.BackgroundImage = Image.FromFile(ogolpath.Text & "Logo.png")
                LogInFrm.PictureBox1.Image = Image.FromFile(ogolpath.Text & "Logo.png")
                MenueRetailFrm.LogoPnl.BackgroundImage = Image.FromFile(ogolpath.Text & "Logo.png")
                Me.BackgroundImage = Image.FromFile(ogolpath.Text & "LoadingBG.jpg")
                LogInFrm.BackgroundImage = Image.FromFile(ogolpath.Text & "LoadingBG.jpg")

                Dim MyIcon As New Icon(ogolpath.Text & "icon.ico")
                Me.Icon = MyIcon
                LogInFrm.Icon = MyIcon
                Form1.Icon = MyIcon
                Form1.Text = BrandName.Text
            End If
        End If

        LoginBtn.Focus()
    End Sub

    Private Sub LogoPnl_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles LogoPnl.Paint

    End Sub

    Private Sub LoginBtn_Click(sender As Object, e As EventArgs) Handles LoginBtn.Click
        ' Login needs a company, because the company name is both saved to ComTemp.txt and part of
        ' the database file name.
        If CompanyList.Text = "" Then
            MsgBox("Please Select Your Company")
            Exit Sub
        End If
        Label2.Visible = True
        Me.Cursor = Cursors.WaitCursor
        ' ComTemp.txt holds the last company used; Timer1_Tick reads it back to preselect that
        ' company.
        Dim fileName As String = "c:\ComTemp.txt"
        If File.Exists(fileName) Then
            File.Delete(fileName)
        End If
        Dim writer As System.IO.StreamWriter
        writer = My.Computer.FileSystem.OpenTextFileWriter("c:\ComTemp.txt", False)
        writer.WriteLine(CompanyList.Text)
        writer.Close()


        ' The location mode and path are written on every login so that the next Load starts from
        ' the same folder.
        Dim fileName1 As String = "c:\DordaFenDbLocMode.txt"
        If File.Exists(fileName1) Then
            File.Delete(fileName1)
        End If
        Dim writer1 As System.IO.StreamWriter
        writer1 = My.Computer.FileSystem.OpenTextFileWriter("c:\DordaFenDbLocMode.txt", False)
        writer1.WriteLine(LocType.Text)
        writer1.Close()


        Dim fileName2 As String = "c:\DordaFenDbPath.txt"
        If File.Exists(fileName2) Then
            File.Delete(fileName2)
        End If
        Dim writer2 As System.IO.StreamWriter
        writer2 = My.Computer.FileSystem.OpenTextFileWriter("c:\DordaFenDbPath.txt", False)
        writer2.WriteLine(CustomPathTXT.Text)
        writer2.Close()

        ' The form is hidden rather than closed, so its controls stay readable by other forms.
        LogInFrm.Show()
        Me.Hide()
        Me.Cursor = Cursors.Default
        Label2.Visible = False
    End Sub

    Private Sub CompanyList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CompanyList.SelectedIndexChanged
        ' The file name is rebuilt from the current folder and the selected company, following the
        ' same pattern as Load.
        DataLinkFilal.Text = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & DataPath.Text & CompanyList.Text & ".accdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
    End Sub


    Private Sub LoadingFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ' The shape is resized on every activation so that it covers the whole form at its current
        ' size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        End
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' ShowDialog blocks until CompanyMaster closes; the company list here is not reloaded
        ' afterwards.
        CompanyMaster.ShowDialog()
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so Enter anywhere on the form calls the login handler directly while login is enabled.
    ''' </summary>
    Private Sub LoadingFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter AndAlso LoginBtn.Enabled Then

            LoginBtn_Click(sender, e)
        End If
    End Sub

    Private Sub DefLoc_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub CusLoc_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Saving writes the same two files that Load reads and then ends the process, so the new
    ''' location takes effect only after a restart.
    ''' </summary>
    Private Sub SaveLocBtn_Click(sender As Object, e As EventArgs) Handles SaveLocBtn.Click
        Dim fileName1 As String = "c:\DordaFenDbLocMode.txt"
        If File.Exists(fileName1) Then
            File.Delete(fileName1)
        End If
        Dim writer1 As System.IO.StreamWriter
        writer1 = My.Computer.FileSystem.OpenTextFileWriter("c:\DordaFenDbLocMode.txt", False)
        writer1.WriteLine(LocType.Text)
        writer1.Close()


        Dim fileName2 As String = "c:\DordaFenDbPath.txt"
        If File.Exists(fileName2) Then
            File.Delete(fileName2)
        End If
        Dim writer2 As System.IO.StreamWriter
        writer2 = My.Computer.FileSystem.OpenTextFileWriter("c:\DordaFenDbPath.txt", False)
        writer2.WriteLine(CustomPathTXT.Text)
        writer2.Close()

        MsgBox("Data Base Path Saved. Please Re-Open Application. ")
        End
    End Sub

    Private Sub PathBTN_Click(sender As Object, e As EventArgs) Handles PathBTN.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then

            CustomPathTXT.Text = FolderBrowserDialog1.SelectedPath

        End If
    End Sub

    Private Sub LocType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LocType.SelectedIndexChanged
        If LocType.Text = "Custom" Then
            ' If the saved path cannot be read, control jumps to l0 and skips showing PathBTN, so
            ' the browse button stays hidden.
            On Error GoTo l0
            Dim objReader2 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader("c:\DordaFenDbPath.txt")
            Dim data2 As String
            data2 = objReader2.ReadLine()
            CustomPathTXT.Text = data2
            objReader2.Close()
            PathBTN.Visible = True
l0:
        End If
        If LocType.Text = "Default" Then
            Dim appPath As String = My.Application.Info.DirectoryPath
            ' In Default mode the box shows the application's Data folder, and that folder is what
            ' gets written to DordaFenDbPath.txt on save or login.
            CustomPathTXT.Text = appPath & "\Data\"
            PathBTN.Visible = False
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closing the panel re-enables login, and with it the Enter shortcut in
        ' LoadingFrm_KeyDown.
        Panel1.Visible = False
        LoginBtn.Enabled = True
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Label6 serves as a tick counter: Val turns an empty or non-numeric text into 0, so
        ' counting from 0 it reaches 5 on the fifth tick, which triggers a single attempt to
        ' reselect the last company.
        Label6.Text = Val(Label6.Text) + 1
        If Label6.Text = "5" Then
            ' A missing or unreadable ComTemp.txt jumps to l0, so the timer still stops and the
            ' counter still resets.
            On Error GoTo l0
            Dim objReader1 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader("c:\ComTemp.txt")
            Dim data1 As String
            data1 = objReader1.ReadLine()
            CompanyList.Text = data1
            objReader1.Close()
l0:
            ' The timer is disabled after that one attempt, so the last company is reselected at
            ' most once per run of the timer.
            Timer1.Enabled = False
            Label6.Text = "0"
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' The link toggles Panel1, and login stays disabled while the panel is open so that Enter
        ' cannot log in past it.
        If Panel1.Visible = False Then
            Panel1.Visible = True
            LoginBtn.Enabled = False
        ElseIf Panel1.Visible = True Then
            Panel1.Visible = False
            LoginBtn.Enabled = True
        End If

    End Sub
End Class
