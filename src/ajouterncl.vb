''' <summary>
''' Fills the dataset's Client table when the form loads, and on the navigator's save click writes
''' pending edits back through the table adapter manager.
''' </summary>
Public Class ajouterncl

    Private Sub ajouterncl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientTableAdapter.Fill(Me.FacturationDataSet.Client)

    End Sub



    Private Sub ClientBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ClientBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit must come before UpdateAll so the row currently being edited is committed to the
        ' dataset; otherwise UpdateAll would not see those changes.
        Me.ClientBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FacturationDataSet)
    End Sub
End Class
