' The child process of the tests (Session.Child): drives a path of the program that ends with End.
Module Program
    Sub Main(args As String())
        Global.RetailPlus.BindingFix.Install()
        Using boxes As New MessageBoxes
            Select Case args(0)
                Case "register"
                    ' The first log-in of a company asks for the trial registration, which saves it and ends.
                    Session.OpenCompany()
                    Forms.LogInFrm.TextBox1.Text = "admin"
                    Dim fill As New Timer With {.Interval = 50, .Enabled = True}
                    AddHandler fill.Tick, Sub()
                                              If Not Forms.EmainFrm.Visible Then Return
                                              fill.Stop()
                                              Forms.EmainFrm.RGEmailTextBox.Text = "user@example.com"
                                              Forms.EmainFrm.RGCountryTextBox.Text = "India"
                                              Forms.EmainFrm.RGMobTextBox.Text = "9000000000"
                                              Forms.EmainFrm.Button1.PerformClick()
                                          End Sub
                    Forms.LogInFrm.LoginBtn.PerformClick()
                Case "newcompany", "copycompany", "savelocation"
                    MastersChildren.Run(args(0))
                Case Else
                    SettingsChildren.Run(args(0), boxes)
            End Select
        End Using
        Environment.Exit(3)
    End Sub
End Module
