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
End Class
