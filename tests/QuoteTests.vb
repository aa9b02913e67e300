Imports CrystalDecisions.CrystalReports.Engine
Imports Facturation.DataSetDEvisTableAdapters
Imports Facturation.My

''' <summary>
''' Quotes ("Devis") and vouchers ("Bon Pour"): new, save and preview, print, reopen, history.
''' </summary>
Public Class QuoteTests
    Implements IDisposable

    ''' <summary>
    ''' Quote and voucher numbers end in the current year, so expected numbers are built from it.
    ''' </summary>
    Private Shared ReadOnly Year As String = Now.Year.ToString()

    Public Sub New()
        TestDatabase.Fresh()
        ' The clients get ids 1 (Sarl Atlas) and 2 (Beta). The phone setting is what the preview's
        ' mtel parameter must show.
        TestDatabase.Execute(TestDatabase.Path, "INSERT INTO Client (RS) VALUES ('Sarl Atlas'); INSERT INTO Client (RS) VALUES ('Beta')")
        MySettings.Default.tva = 0.19F
        MySettings.Default.currency = "Dinar"
        MySettings.Default.curencyc = "Centime"
        MySettings.Default.Tel = "021 00 00 00"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window In Application.OpenForms.Cast(Of Form)().ToList()
            window.Dispose()
        Next
    End Sub

    ''' <summary>A line: designation, quantity, unit price (grid columns 1, 3, 5).</summary>
    Private Shared Sub AddLine(grid As DataGridView, row As Integer, designation As String, quantity As Double, price As Double)
        Screens.Enter(grid, row, 1, designation)
        Screens.Enter(grid, row, 3, quantity)
        Screens.Enter(grid, row, 5, price)
        ' Focusing the grid last lets the final edit take effect before anything reads the totals.
        Screens.Focus(grid)
    End Sub

    Private Shared Sub Store(number As String, type As String, client As Integer, designation As String, amount As Single)
        ' The header's VAT is amount × 0.19, so 100 gives 19 and 30 gives 5.7. The single line is
        ' quantity 1 at the full amount.
        Call New HDevisTableAdapter().Insert(number, #3/10/2026#, client, "", amount, amount * 0.19F, type, 0)
        Call New DDevisTableAdapter().InsertQuery(number, designation, amount, 1, 0, "U", False, amount, type)
    End Sub

    ''' <summary>The control of that name on a quote or voucher screen.</summary>
    Private Shared Function Part(screen As Form, name As String) As Object
        ' Find searches nested controls too, and Single throws unless exactly one control matches.
        ' The result is an Object, so PerformClick and Text are called on it late-bound, which
        ' lets one loop drive all four screens.
        Return screen.Controls.Find(name, True).Single()
    End Function

    Private Shared Function Preview(seen As Screens) As ReportDocument
        ' The preview is the FormViewRD window opened during the run. Single fails if none or
        ' several were opened.
        Return CType(seen.Windows.OfType(Of FormViewRD)().Single().CrystalReportViewer1.ReportSource, ReportDocument)
    End Function

    <Fact>
    Public Sub ANewQuoteIsSavedAndPreviewedWithItsLinesAndWords()
        Dim screen As New Crierundevis()
        screen.Show()
        screen.Bt_nouv.PerformClick()
        screen.ComboBox1.SelectedValue = 2
        AddLine(screen.DataGridView2, 0, "Papier", 2, 50)

        ' Saving opens the preview. 2 × 50 = 100 reads cent Dinars for client 2, Beta, and the
        ' header and the line are both stored as 001 of this year with type Devis.
        Dim report = Preview(Screens.Run(AddressOf screen.Button1.PerformClick))

        Assert.Equal("001/" & Year, screen.Tx_nf.Text)
        Assert.Equal("Papier", report.DataSource.Tables("DataTable2").Rows(0)("Désignation"))
        Assert.Equal("Beta", report.DataSource.Tables("DataTable1").Rows(0)("Client"))
        Assert.Equal("cent Dinars", report.Parameters("ml"))
        Assert.Equal("021 00 00 00", report.Parameters("mtel"))
        Assert.Equal(1L, TestDatabase.Scalar("SELECT COUNT(*) FROM HDevis WHERE id = '001/" & Year & "' AND Type = 'Devis' AND IdClient = 2"))
        Assert.Equal(1L, TestDatabase.Scalar("SELECT COUNT(*) FROM DDevis WHERE id = '001/" & Year & "' AND Type = 'Devis'"))
    End Sub

    <Fact>
    Public Sub AQuoteAndAVoucherWithTheSameNumberEachReopenTheirOwnLines()
        Store("001/" & Year, "Devis", 1, "Papier", 100)
        Dim voucher As New BonPour()
        voucher.Show()
        voucher.Bt_nouv.PerformClick()
        voucher.ComboBox1.SelectedValue = 1
        AddLine(voucher.DataGridView2, 0, "Encre", 3, 10)
        ' The voucher saved here takes 001 of this year as well, the same number as the stored
        ' quote.
        Screens.Run(AddressOf voucher.Button1.PerformClick)
        Dim quote As New Crierundevis()
        quote.Show()
        quote.Tx_nf.Text = "001/" & Year
        quote.Bt_openFacture.PerformClick()
        voucher.Tx_nf.Text = "001/" & Year
        voucher.Bt_openFacture.PerformClick()

        Assert.Equal("Papier", quote.DataGridView2.Rows(0).Cells(1).Value)
        Assert.Equal("Encre", voucher.DataGridView2.Rows(0).Cells(1).Value)
        ' The two rows are the reopened line plus the grid's empty new row.
        Assert.Equal(2, voucher.DataGridView2.Rows.Count)
    End Sub

    <Fact>
    Public Sub AReopenedQuoteOrVoucherShowsItsTotalWithTaxAndIsNotSavedTwice()
        Store("001/" & Year, "Devis", 1, "Papier", 100)
        Store("001/" & Year, "Bon Pour", 1, "Encre", 30)
        Dim totals As New List(Of String)
        Dim messages As New List(Of String)
        ' Each screen reopens a number that exists once as a quote and once as a voucher, and must
        ' pick the document of its own type.
        For Each screen As Form In {New Crierundevis(), New DevisAr(), New BonPour(), New BonPourAr()}
            screen.Show()
            Part(screen, "Bt_nouv").PerformClick()
            Part(screen, "Tx_nf").Text = "001/" & Year
            Part(screen, "Bt_openFacture").PerformClick()
            totals.Add(Part(screen, "Lb_sommetva").Text & " " & Part(screen, "Lb_sommettc").Text)
            Screens.Focus(Part(screen, "DataGridView2"))
            messages.AddRange(Screens.Run(AddressOf Part(screen, "Button1").PerformClick).Messages)
        Next

        ' The quote of 100 has VAT 19 and TTC 119, and the voucher of 30 has 5.7 and 35.7. Saving
        ' is refused on all four screens, in screen order, and DDevis keeps its two lines.
        Dim quote = FormatNumber(19) & " " & FormatNumber(119)
        Dim voucher = FormatNumber(5.7) & " " & FormatNumber(35.7)
        Assert.Equal({quote, quote, voucher, voucher}, totals)
        Assert.Equal({"le devis existe déjà....", "الكشف موجود", "le bon existe déjà....", "الوصل موجود"}, messages)
        Assert.Equal(2L, TestDatabase.Scalar("SELECT COUNT(*) FROM DDevis"))
    End Sub

    <Fact>
    Public Sub TheArabicScreensReopenADocumentOnce()
        Store("001/" & Year, "Devis", 1, "Papier", 100)
        Store("001/" & Year, "Bon Pour", 1, "Encre", 30)
        Dim quote As New DevisAr()
        quote.Show()
        quote.Tx_nf.Text = "001/" & Year
        quote.Bt_openFacture.PerformClick()
        ' Opening twice must not add the lines again, so one line plus the new row still makes
        ' two.
        quote.Bt_openFacture.PerformClick()
        Dim voucher As New BonPourAr()
        voucher.Show()
        voucher.Tx_nf.Text = "001/" & Year
        voucher.Bt_openFacture.PerformClick()
        voucher.Bt_openFacture.PerformClick()

        Assert.Equal(2, quote.DataGridView2.Rows.Count)
        Assert.Equal(2, voucher.DataGridView2.Rows.Count)
        Assert.Equal("Encre", voucher.DataGridView2.Rows(0).Cells(1).Value)
    End Sub

    <Fact>
    Public Sub TheArabicPreviewSpellsTheThousands()
        MySettings.Default.currency = "دينار"
        Dim screen As New DevisAr()
        screen.Show()
        screen.Bt_nouv.PerformClick()
        ' 1234.5 is above a thousand, so its Arabic words must start with the word for a thousand.
        AddLine(screen.DataGridView2, 0, "Papier", 1, 1234.5)

        Dim report = Preview(Screens.Run(AddressOf screen.Bt_ipm.PerformClick))

        Assert.StartsWith("ألف", CStr(report.Parameters("ml")).Trim())
    End Sub

    <Fact>
    Public Sub ALineWithNoAmountYetIsPrintedAsZero()
        Dim printed As New List(Of String)
        For Each screen As Form In {New Crierundevis(), New DevisAr(), New BonPour(), New BonPourAr()}
            screen.Show()
            Part(screen, "Bt_nouv").PerformClick()
            ' Only the designation is entered, so the amount cell is still empty at printing, and
            ' each screen must print it as 0.
            Screens.Enter(Part(screen, "DataGridView2"), 0, 1, "Papier")
            Dim seen = Screens.Run(AddressOf Part(screen, "Bt_ipm").PerformClick)
            printed.Add(CStr(Preview(seen).DataSource.Tables("DataTable2").Rows(0)("Montant")))
        Next

        Assert.Equal({"0", "0", "0", "0"}, printed)
    End Sub

    <Fact>
    Public Sub TheVoucherPrintsInA5OrFullFormat()
        Dim screen As New BonPour()
        screen.Show()
        screen.Bt_nouv.PerformClick()
        AddLine(screen.DataGridView2, 0, "Encre", 3, 10)
        Dim a5 = Preview(Screens.Run(AddressOf screen.Bt_ipm.PerformClick))
        ' The A5 box starts ticked, so the first print is the A5 report. Unticking it gives the
        ' full report, whose 3 × 10 = 30 reads trente Dinars.
        screen.MetroCheckBox1.Checked = False
        Dim full = Preview(Screens.Run(AddressOf screen.Bt_ipm.PerformClick))

        Assert.IsType(Of A5CrystalBonPour)(a5)
        Assert.IsType(Of CrystalBonPour)(full)
        Assert.Equal("Encre", full.DataSource.Tables("DataTable2").Rows(0)("Désignation"))
        Assert.Equal("trente Dinars", full.Parameters("ml"))
    End Sub

    <Fact>
    Public Sub NumbersCountOnPerTypeAndYear()
        Store("009/" & Year, "Devis", 1, "Papier", 100)
        Store("099/" & Year, "Bon Pour", 1, "Encre", 30)
        ' Last year's 120 and the non-numeric abc are ignored for both types. Each type counts on
        ' from its own highest number this year: 009 gives 010 and 099 gives 100.
        Store("120/" & (Now.Year - 1), "Devis", 1, "Papier", 100)
        Store("abc", "Devis", 1, "Papier", 100)
        Store("abc", "Bon Pour", 1, "Encre", 30)

        Assert.Equal("010/" & Year, New Crierundevis().incrND(Nothing))
        Assert.Equal("010/" & Year, New DevisAr().incrND(Nothing))
        Assert.Equal("100/" & Year, New BonPour().incrND(Nothing))
        Assert.Equal("100/" & Year, New BonPourAr().incrND(Nothing))
    End Sub

    <Fact>
    Public Sub TheQuoteHistoryListsQuotesOnlyAndAClickShowsOne()
        Store("001/" & Year, "Devis", 1, "Papier", 100)
        Store("002/" & Year, "Devis", 2, "Carton", 200)
        Store("003/" & Year, "Bon Pour", 1, "Encre", 30)
        Dim screen As New RechercherDevi()
        screen.Show()
        ' The voucher 003 is left out of the quote history. Button1 applies the client filter, and
        ' the one node left for Beta opens Carton, whose 200 reads deux cents Dinars.
        Dim listed = screen.TreeView1.Nodes.Cast(Of TreeNode)().Select(Function(node) Split(node.Text, " -- ")(0)).ToArray()
        screen.Cb_client.SelectedValue = 2
        screen.Button1.PerformClick()
        Dim ofClient = screen.TreeView1.Nodes.Count
        Screens.Click(screen.TreeView1.Nodes(0))
        Dim report = CType(screen.CrystalReportViewer1.ReportSource, ReportDocument)

        Assert.Equal({"001/" & Year, "002/" & Year}, listed)
        Assert.Equal(1, ofClient)
        Assert.Equal("Carton", report.DataSource.Tables("DataTable2").Rows(0)("Désignation"))
        Assert.Equal("deux cents Dinars", report.Parameters("ml"))
    End Sub

    <Fact>
    Public Sub TheVoucherHistoriesListVouchersOnlyAndATypedNumberShowsOne()
        Store("001/" & Year, "Devis", 1, "Papier", 100)
        Store("001/" & Year, "Bon Pour", 2, "Encre", 30)
        Dim french As New HitoriqueBon()
        french.Show()
        ' Typing the number must find only the voucher of Beta, not the quote with the same
        ' number, both in the tree and in the viewer of each screen.
        french.TextBox1.Text = "001/" & Year
        Dim arabic As New FormRBonArab()
        arabic.Show()
        arabic.TextBox1.Text = "001/" & Year

        For Each tree In {french.TreeView1, arabic.TreeView1}
            Assert.Equal(1, tree.Nodes.Count)
            Assert.EndsWith("Beta", tree.Nodes(0).Text)
        Next
        For Each viewer In {french.CrystalReportViewer1, arabic.CrystalReportViewer1}
            Assert.Equal("Encre", CType(viewer.ReportSource, ReportDocument).DataSource.Tables("DataTable2").Rows(0)("Désignation"))
        Next
    End Sub
End Class
