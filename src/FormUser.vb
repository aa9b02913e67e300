''' <summary>
''' The users who may log in (table [user]): added, changed (password, Active) and deleted in the
''' grid, then saved the way ajouterncl saves the clients.
''' </summary>
Public Class FormUser

    Private Sub FormUser_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' A user added in the grid is active unless unticked.
        Me.FacturationDataSet.user.ActiveColumn.DefaultValue = True
        Me.UserTableAdapter.Fill(Me.FacturationDataSet.user)
    End Sub

    Private Sub Bt_nouveau_Click(sender As System.Object, e As System.EventArgs) Handles Bt_nouveau.Click
        Me.UserBindingSource.AddNew()
    End Sub

    Private Sub Bt_enregistrer_Click(sender As System.Object, e As System.EventArgs) Handles Bt_enregistrer.Click
        Me.Validate()
        Me.UserBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FacturationDataSet)
    End Sub
End Class
