Imports System.IO

' Starts the program once per test run as a user would: a company made from the template, the trial registration
' that the first log-in asks for (EmainFrm ends the program, so a child process does it), then the log-in as the
' template's administrator, which opens Forms.Form1. Tests share that company and give their own data their own names.
Friend Module Session
    Public Const Company As String = "TestCo"
    Public Folder As String
    Private started As Boolean

    ' The program's forms, as its own code reaches them (default instances).
    Public ReadOnly Property Forms As Global.RetailPlus.My.MyProject.MyForms
        Get
            Return Global.RetailPlus.My.MyProject.Forms
        End Get
    End Property

    Public Sub Start()
        Global.RetailPlus.BindingFix.Install()
        If started Then Return
        started = True
        Folder = NewDataFolder(Company)
        Child("register")
        OpenCompany()
        Using boxes As New MessageBoxes
            Forms.LogInFrm.TextBox1.Text = "admin"
            Forms.LogInFrm.LoginBtn.PerformClick()
            Assert.Empty(boxes.Texts)
        End Using
        Assert.True(Forms.Form1.Visible)
    End Sub

    ' The company screen, with the test company chosen, hands on to the log-in screen.
    Public Sub OpenCompany()
        Forms.LoadingFrm.Show()
        Forms.LoadingFrm.CompanyList.SelectedItem = Company
        Forms.LoadingFrm.LoginBtn.PerformClick()
        Pump()
    End Sub

    ' Runs this test program again as a child process (Program.Main) in the same folder, for paths that end with End.
    Public Function Child(job As String) As Integer
        Dim info As New ProcessStartInfo("mono", """" & Reflection.Assembly.GetExecutingAssembly().Location & """ " & job) With {.UseShellExecute = False}
        Using p = Process.Start(info)
            Assert.True(p.WaitForExit(120000), job & " did not end")
            Return p.ExitCode
        End Using
    End Function

    Public Sub Pump(Optional ms As Integer = 50)
        Dim until = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While Now < until
    End Sub

    Public Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 10) As Boolean
        Dim until = Now.AddSeconds(seconds)
        Do Until condition() OrElse Now > until
            Pump(20)
        Loop
        Return condition()
    End Function

    ' Reads the company database directly (it is a SQLite file, see stubs/AccessEngine).
    Public Function Scalar(sql As String) As Object
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Folder, Company & ".accdb")), cmd As New Mono.Data.Sqlite.SqliteCommand(sql, con)
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' Runs a step that shows a dialog, driving the dialog by a timer while it is open.
    Public Sub WithDialog(dialog As Form, drive As Action, show As Action)
        Using t As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler t.Tick, Sub()
                                   If Not dialog.Visible Then Return
                                   t.Stop()
                                   drive()
                               End Sub
            show()
        End Using
    End Sub

    ' Types into a box as a user does: the box takes the focus and its text is selected, the keys replace it one at a
    ' time, and Tab moves the focus on (which validates the box).
    Public Sub Typ(box As Control, text As String)
        box.Focus()
        CType(box, TextBoxBase).SelectAll()
        SendKeys.SendWait(text & "{TAB}")
        Pump()
    End Sub

    ' Clicks a link as a user does (LinkLabel has no PerformClick).
    Public Sub ClickLink(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ' Answers the next file dialog (Mono's own window) with a file name, as a user types it and presses Open or Save.
    Public Sub AnswerFileDialog(fileName As String)
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim poll As New Timer With {.Interval = 50, .Enabled = True}
        AddHandler poll.Tick, Sub()
                                  Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = "DialogForm")
                                  If f Is Nothing Then Return
                                  poll.Dispose()
                                  Dim owner = f.GetType().GetField("owner", flags).GetValue(f)
                                  CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(owner), ComboBox).Text = fileName
                                  CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(owner), Button).PerformClick()
                              End Sub
    End Sub
End Module
