''' <summary>
''' Checks the program's start-up and log-in. The first test builds its own LoadingFrm after
''' installing BindingFix and checks that it lists the company names found in a new data folder and
''' shows that folder's path with a trailing backslash. The second checks that the session's first
''' log-in stored a free trial registration with its email and opened the main window as Admin. The
''' third takes a screen copy of the Save Password box to check that its text is drawn. It then logs
''' in with the box ticked and checks that the next log-in window comes up with the password filled
''' in and the box ticked. Its Finally sets PsvSvTick back to "no", so later log-ins start with the
''' password empty.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub LoadingFrmListsTheCompaniesOfItsDataFolder()
        Global.RetailPlus.BindingFix.Install()
        Dim folder = NewDataFolder("Beta", "Alpha")
        Dim frm As New RetailPlus.LoadingFrm()
        frm.Show()
        Dim names = frm.CompanyList.Items.Cast(Of Object).Select(Function(o) o.ToString()).OrderBy(Function(s) s).ToArray()
        Assert.Equal({"Alpha", "Beta"}, names)
        Assert.Equal(folder & "\", frm.DataPath.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub FirstLogInRegistersTheTrialThenTheAdministratorOpensTheMainWindow()
        Start()
        Assert.Equal("Free", Scalar("SELECT RGPermissions FROM ErgDatas"))
        Assert.Equal("user@example.com", Scalar("SELECT RGEmail FROM ErgDatas"))
        Assert.Equal("Admin", Forms.Form1.UserLabel.Text)
    End Sub

    <Fact>
    Public Sub SavePasswordIsShownTickedAtLogInAndTheNextStartFillsThePassword()
        Start()
        Dim login = Forms.LogInFrm
        login.Show()
        Pump(300)
        ' The box is on the screen (no window over it): its text is drawn dark on the form's light background.
        Dim box = login.CheckBox1.RectangleToScreen(login.CheckBox1.ClientRectangle)
        Using shot As New Bitmap(box.Width, box.Height)
            Using g = Graphics.FromImage(shot)
                g.CopyFromScreen(box.Location, Point.Empty, box.Size)
            End Using
            Assert.True(Enumerable.Range(0, box.Width).Any(Function(x) shot.GetPixel(x, box.Height \ 2).GetBrightness() < 0.5), "Save Password is not drawn")
        End Using
        login.CheckBox1.Checked = True
        login.TextBox1.Text = "admin"
        login.LoginBtn.PerformClick()
        ' The log-in arms the dashboard's refresh again (past its once-only tick it never stops): what it began ends.
        Dim m = Forms.MenueRetailFrm
        m.DashRefresh.Enabled = False
        WaitFor(Function() {m.Cash, m.bank, m.customer, m.supplier, m.StockValTxt}.All(Function(t) t.Text <> "Loading"), 30)
        Dim again = Forms.LogInFrm
        Try
            again.Show()
            Assert.Equal("admin", again.TextBox1.Text)
            Assert.True(again.CheckBox1.Checked)
        Finally
            again.Close()
            Scalar("UPDATE SavePassword SET PsvSvTick = 'no'")
        End Try
    End Sub
End Class
