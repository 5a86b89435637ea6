''' <summary>
''' Registration form: on load it points the ErgDatas adapter at the connection string held in
''' LoadingFrm, fills the table and starts a blank row. Button1 fills that row's fixed fields from
''' LogInFrm and LoadingFrm, saves it and ends the application.
''' </summary>
Public Class EmainFrm

    Private Sub ErgDatasBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ErgDatasBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ErgDatasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)

    End Sub

    Private Sub EmailFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill, which opens this connection.
        ErgDatasTableAdapter.Connection.ConnectionString = LoadingFrm.DataLinkFilal.Text
        Me.ErgDatasTableAdapter.Fill(Me.RPDataDataSet.ErgDatas)
        ' The text boxes edit this new current row, so Button1 writes into it.
        Me.ErgDatasBindingSource.AddNew()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' If any of the three fields is empty, nothing is saved and the user is asked to fill
        ' them.
        If Me.RGEmailTextBox.Text <> "" And Me.RGCountryTextBox.Text <> "" And Me.RGMobTextBox.Text <> "" Then
            Me.RGSysidTextBox.Text = LogInFrm.SystemCode.Text
            Me.RGSoftTypeTextBox.Text = "Professional"
            If LoadingFrm.BrandName.Text = "Business Plus" Then
                ' The brand name "Business Plus" gets 30. Any other brand name gets 200.
                Me.RGOfflinePXCdTextBox.Text = "30"
            Else
                Me.RGOfflinePXCdTextBox.Text = "200"
            End If
            Me.RGPermissionsTextBox.Text = "Free"
            Me.RGSoftNameTextBox.Text = LogInFrm.Label17.Text
            Me.Validate()
            Me.ErgDatasBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.RPDataDataSet)
            ' After the save, End closes the whole application, not just this form.
            MsgBox("Thank You. Please Re-Open Again")
            End
        Else : MsgBox("Please Fill")
        End If
    End Sub
End Class
