Imports Facturation.DataSetDEvisTableAdapters

''' <summary>
''' The quote and voucher tables, and saving a FacturationDataSet through TableAdapterManager.
''' </summary>
Public Class DataSetTests
    Public Sub New()
        ' Each test gets a fresh database, so rows from another test never reach its counts.
        TestDatabase.Fresh()
    End Sub

    <Fact>
    Public Sub AQuoteAndAVoucherWithTheSameNumberKeepTheirOwnLines()
        Dim headers As New HDevisTableAdapter()
        Dim lines As New DDevisTableAdapter()
        ' Both headers share the number 001/2026 and differ only in their type, so each FillBy
        ' below must filter on the type as well as the number to return a single row.
        headers.Insert("001/2026", #3/5/2026#, 1, "", 100, 19, "Devis", 0)
        headers.Insert("001/2026", #3/6/2026#, 1, "", 300, 57, "Bon Pour", 0)
        lines.InsertQuery("001/2026", "Papier", 50, 2, 0, Nothing, True, 100, "Devis")
        lines.InsertQuery("001/2026", "Encre", 100, 3, 0, "U", False, 300, "Bon Pour")
        Dim ds As New DataSetDEvis()

        Assert.Equal(1, headers.FillBy(ds.HDevis, "001/2026", "Bon Pour"))
        Assert.Equal(300.0F, ds.HDevis.Rows(0)("HT"))
        Assert.Equal(1, lines.FillBy(ds.DDevis, "001/2026", "Devis"))
        Assert.Equal("Papier", ds.DDevis.Rows(0)("Désignation"))
        ' FillBy1 takes only the type, and of the two headers just one is a Devis.
        Assert.Equal(1, headers.FillBy1(ds.HDevis, "Devis"))
    End Sub

    <Fact>
    Public Sub UpdateAllSavesAddedChangedAndDeletedClients()
        Dim ds As New FacturationDataSet()
        Dim clients As New FacturationDataSetTableAdapters.ClientTableAdapter()
        Dim manager As New FacturationDataSetTableAdapters.TableAdapterManager() With {.ClientTableAdapter = clients}
        TestDatabase.Execute(TestDatabase.Path, "INSERT INTO Client (RS) VALUES ('Ancien'); INSERT INTO Client (RS) VALUES ('Autre')")
        clients.Fill(ds.Client)
        ds.Client(0).RS = "Renommé"
        ds.Client(1).Delete()
        ' One row is changed, one is deleted and one is added, so the single UpdateAll call has to
        ' update, delete and insert.
        ds.Client.AddClientRow("Nouveau", "", "", "", "", "", "", "", 0, 0, "", "")

        manager.UpdateAll(ds)

        ' Filling again reads back what the database now holds: Autre is gone, and the renamed row
        ' and the new one are both stored.
        clients.Fill(ds.Client)
        Assert.Equal({"Nouveau", "Renommé"}, ds.Client.Select(Function(client) client.RS).OrderBy(Function(name) name))
    End Sub
End Class
