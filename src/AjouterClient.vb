Public Class AjouterClient

    Private Sub AjouterClient_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the dataset's Client table from the database through the table adapter as soon as
        ' the form loads.
        Me.ClientTableAdapter.Fill(Me.FacturationDataSet1.Client)
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' This button enables all eight entry text boxes for input; nothing in this class disables
        ' them again.
        Tx_adresse.Enabled = True
        Tx_art.Enabled = True
        Tx_mf.Enabled = True
        Tx_nis.Enabled = True
        Tx_rc.Enabled = True
        Tx_rib.Enabled = True
        Tx_rs.Enabled = True
        Tx_tel.Enabled = True
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click

    End Sub
End Class
