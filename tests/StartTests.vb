Public Class StartTests
    <Fact>
    Public Sub LoadingFrmListsTheCompaniesOfItsDataFolder()
        Dim folder = NewDataFolder("Beta", "Alpha")
        Dim frm As New RetailPlus.LoadingFrm()
        frm.Show()
        Dim names = frm.CompanyList.Items.Cast(Of Object).Select(Function(o) o.ToString()).OrderBy(Function(s) s).ToArray()
        Assert.Equal({"Alpha", "Beta"}, names)
        Assert.Equal(folder & "\", frm.DataPath.Text)
        frm.Close()
    End Sub
End Class
