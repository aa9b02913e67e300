Imports Facturation.FacturationDataSetTableAdapters
Imports Facturation.My

''' <summary>
''' The invoice history (Historiue, HistoriqA): the tree, its filters, the report of a chosen
''' invoice, delete.
''' </summary>
Public Class HistoryTests
    Implements IDisposable

    Public Sub New()
        TestDatabase.Fresh()
        ' The two clients get ids 1 and 2, and the three invoices go to clients 1, 2 and 1 on 10,
        ' 20 and 30 March. The filter and delete tests below rely on this layout.
        TestDatabase.Execute(TestDatabase.Path, "INSERT INTO Client (RS) VALUES ('Sarl Atlas'); INSERT INTO Client (RS) VALUES ('Beta')")
        StoreInvoice("001/2026", #3/10/2026#, "1", 1000)
        StoreInvoice("002/2026", #3/20/2026#, "2", 2000)
        StoreInvoice("003/2026", #3/30/2026#, "1", 3000)
        ' The currency names feed the amount in words that the report shows, as in deux mille
        ' Dinars for 2000.
        MySettings.Default.currency = "Dinar"
        MySettings.Default.curencyc = "Centime"
        username = "admin"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Each test shows real forms, and disposing every open one keeps them out of the next
        ' test. The list is copied first because disposing a form removes it from OpenForms.
        For Each window In Application.OpenForms.Cast(Of Form)().ToList()
            window.Dispose()
        Next
    End Sub

    Private Shared Sub StoreInvoice(number As String, day As Date, client As String, amount As Single)
        ' Each invoice gets one line of quantity 1 at its full amount, so the invoice total and
        ' the line amount agree.
        Call New FacturesTableAdapter().Insert(number, day, amount, client, "0", "0", 0, "Chèque", "C-1", day, "", "0")
        Call New DFacturesTableAdapter().Insert(number, "Papier", 1, amount, amount, "U", False, False, "", "")
    End Sub

    Private Shared Function Numbers(tree As TreeView) As String()
        ' A node's text is the number, then " -- " and the client. Keeping the part before the
        ' separator gives the invoice numbers in tree order.
        Return tree.Nodes.Cast(Of TreeNode)().Select(Function(node) Split(node.Text, " -- ")(0)).ToArray()
    End Function

    <Fact>
    Public Sub TheTreeListsTheInvoicesAndAClickShowsTheChosenOne()
        Dim screen As New Historiue()
        screen.Show()

        Assert.Equal({"001/2026", "002/2026", "003/2026"}, Numbers(screen.TreeView1))
        Assert.EndsWith(" -- Beta", screen.TreeView1.Nodes(1).Text)
        ' The second node is 002/2026, the only invoice of Beta, so its report carries that
        ' number, that client and 2000 in words.
        Screens.Click(screen.TreeView1.Nodes(1))
        Assert.Equal("002/2026", screen.facturerap.DataTable2.Rows(0)("no"))
        Assert.Equal("Beta", screen.facturerap.DataTable5.Rows(0)("RS"))
        Assert.Equal("deux mille Dinars", screen.facturerap.DataTable7.Rows(0)(0))
        Assert.Contains("deux mille Dinars", screen.ReportViewer1.Text)
    End Sub

    <Fact>
    Public Sub TheFiltersKeepTheDateRangeBoundsAndTheClient()
        Dim screen As New Historiue()
        screen.Show()
        screen.DTP_D.Value = #3/10/2026#
        screen.DTP_Fin.Value = #3/20/2026#
        screen.Bt_Rech.PerformClick()
        Dim inRange = Numbers(screen.TreeView1)
        ' Choosing client 1 lists that client's invoices whatever the dates, which is why 003 of
        ' 30 March comes back. Bt_Tous then restores all three.
        screen.Cb_client.SelectedValue = 1
        Dim ofClient = Numbers(screen.TreeView1)
        screen.Bt_Tous.PerformClick()

        ' The date range keeps both of its bounds: 10 and 20 March give 001 and 002.
        Assert.Equal({"001/2026", "002/2026"}, inRange)
        Assert.Equal({"001/2026", "003/2026"}, ofClient)
        Assert.Equal(3, screen.TreeView1.Nodes.Count)
    End Sub

    <Fact>
    Public Sub DeletingAnInvoiceRemovesItAndItsLines()
        Dim screen As New Historiue()
        screen.Show()
        Screens.Click(screen.TreeView1.Nodes(1))

        ' Screens.Run returns the messages seen during the click. Two appear, and afterwards the
        ' invoice, its lines and the shown report are all gone.
        Dim seen = Screens.Run(AddressOf screen.SupprimerToolStripMenuItem.PerformClick)

        Assert.Equal(2, seen.Messages.Count)
        Assert.Equal({"001/2026", "003/2026"}, Numbers(screen.TreeView1))
        Assert.Equal(0L, TestDatabase.Scalar("SELECT COUNT(*) FROM Factures WHERE id = '002/2026'"))
        Assert.Equal(0L, TestDatabase.Scalar("SELECT COUNT(*) FROM DFactures WHERE id = '002/2026'"))
        Assert.Equal("", screen.ReportViewer1.Text)
    End Sub

    <Fact>
    Public Sub BothHistoriesDeleteNothingOnceTheClickedInvoiceIsNoLongerListed()
        Dim french As New Historiue()
        Dim arabic As New HistoriqA()
        french.Show()
        arabic.Show()
        ' The Arabic screen deletes with nothing clicked. Each screen then has 002/2026 clicked
        ' but filtered away by client 1 before deleting, and none of these three deletes may
        ' remove a row.
        Screens.Run(AddressOf arabic.SupprimerToolStripMenuItem.PerformClick)
        Screens.Click(french.TreeView1.Nodes(1))
        french.Cb_client.SelectedValue = 1
        Screens.Run(AddressOf french.SupprimerToolStripMenuItem.PerformClick)
        Screens.Click(arabic.TreeView1.Nodes(1))
        arabic.Cb_client.SelectedValue = 1
        Screens.Run(AddressOf arabic.SupprimerToolStripMenuItem.PerformClick)

        Assert.Equal(3L, TestDatabase.Scalar("SELECT COUNT(*) FROM Factures"))
    End Sub

    <Fact>
    Public Sub BothHistoriesDeleteAnInvoiceWhoseNumberHasAHyphen()
        ' Numbers holding a hyphen must still be found and deleted, each screen removing only the
        ' invoice clicked on it.
        StoreInvoice("FA-1/2026", #3/30/2026#, "1", 100)
        StoreInvoice("FA-2/2026", #3/30/2026#, "1", 200)
        Dim french As New Historiue()
        Dim arabic As New HistoriqA()
        french.Show()
        arabic.Show()
        Screens.Click(french.TreeView1.Nodes.Cast(Of TreeNode)().First(Function(node) node.Text.StartsWith("FA-1/")))
        Screens.Run(AddressOf french.SupprimerToolStripMenuItem.PerformClick)
        Screens.Click(arabic.TreeView1.Nodes.Cast(Of TreeNode)().First(Function(node) node.Text.StartsWith("FA-2/")))
        Screens.Run(AddressOf arabic.SupprimerToolStripMenuItem.PerformClick)

        Assert.Equal(0L, TestDatabase.Scalar("SELECT COUNT(*) FROM Factures WHERE id LIKE 'FA-%'"))
        Assert.DoesNotContain("FA-1/2026", Numbers(french.TreeView1))
        Assert.DoesNotContain("FA-2/2026", Numbers(arabic.TreeView1))
    End Sub

    <Fact>
    Public Sub TheArabicHistoryShowsOneCopyOfATypedNumber()
        Dim screen As New HistoriqA()
        screen.Show()
        ' Typing the full number, then a shorter one, then the full one again must leave one row
        ' in each report table, not one per match.
        screen.TextBox1.Text = "002/2026"
        screen.TextBox1.Text = "002/202"
        screen.TextBox1.Text = "002/2026"

        Assert.Equal(1, screen.facturerap.DataTable2.Rows.Count)
        Assert.Equal(1, screen.facturerap.DataTable5.Rows.Count)
        Assert.Equal("Beta", screen.facturerap.DataTable5.Rows(0)("RS"))
    End Sub
End Class
