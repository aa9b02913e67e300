Imports Facturation.FacturationDataSetTableAdapters

Public Class TableAdapterTests
    ''' <summary>
    ''' Each test starts from a new database made from the schema.
    ''' </summary>
    Public Sub New()
        TestDatabase.Fresh()
    End Sub

    <Fact>
    Public Sub InvoiceComesBackByNumberWhateverItsCaseAndTrailingBlanks()
        ' The stored number is in capitals. FillBy below asks for it in lowercase with a trailing
        ' blank and still finds the one row, so the query ignores case and trailing blanks.
        Call New FacturesTableAdapter().Insert("FA001/2026", #3/5/2026#, 1000, "1", "190", "0", 0, "Espèce", "", #3/5/2026#, "", "0")
        Call New DFacturesTableAdapter().Insert("FA001/2026", "Papier", 2, 500, 0, "U", True, False, "19", "0")
        Dim ds As New FacturationDataSet()

        Assert.Equal(1, New FacturesTableAdapter().FillBy(ds.Factures, "fa001/2026 "))
        Assert.Equal(1000.0F, ds.Factures(0).Somme)
        Assert.Equal(#3/5/2026#, ds.Factures(0).DateF)
        Assert.Equal(1, New DFacturesTableAdapter().FillBy(ds.DFactures, "FA001/2026"))
        Assert.Equal("Papier", ds.DFactures(0).Désignation)
        Assert.True(ds.DFactures(0).tva)
    End Sub

    <Fact>
    Public Sub LoginQueryFindsOnlyAnActiveUserWithHisPassword()
        Dim users As New userTableAdapter()
        ' With False as the third value, the login query does not return this user even with the
        ' right password.
        users.Insert("ali", "secret", False)
        Dim table As New FacturationDataSet.userDataTable()

        ' The admin/admin user comes from the schema script itself.
        Assert.Equal(1, users.FillBy(table, "admin", "admin"))
        Assert.Equal(0, users.FillBy(table, "admin", "wrong"))
        Assert.Equal(0, users.FillBy(table, "ali", "secret"))
    End Sub

    <Fact>
    Public Sub InvoicesAreFoundByDateRange()
        Dim factures As New FacturesTableAdapter()
        For Each day In {#1/10/2026#, #2/10/2026#, #3/10/2026#}
            ' Each id is built from the month, giving "1/2026", "2/2026" and "3/2026".
            factures.Insert(day.Month & "/2026", day, 100, "1", "0", "0", 0, "Espèce", "", day, "", "0")
        Next
        Dim table As New FacturationDataSet.FacturesDataTable()

        ' The range is Feb 1 to Mar 10. The March 10 invoice is counted, so the upper bound is
        ' inclusive, and the January invoice is left out.
        Assert.Equal(2, factures.FillBy1(table, #2/1/2026#, #3/10/2026#))
        ' Sorting makes the check independent of the order the query returns.
        Assert.Equal({"2/2026", "3/2026"}, table.Select(Function(row) row.id).OrderBy(Function(id) id))
    End Sub
End Class
