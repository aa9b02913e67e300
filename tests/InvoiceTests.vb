Imports Facturation.FacturationDataSetTableAdapters
Imports Facturation.My

''' <summary>
''' Invoices: new (number, lines, totals, save), reopen, print, in French (NFacture) and Arabic (nfa).
''' </summary>
Public Class InvoiceTests
    Implements IDisposable

    ''' <summary>
    ''' Invoice numbers end in the current year, so expected numbers are built from it.
    ''' </summary>
    Private Shared ReadOnly Year As String = Now.Year.ToString()

    Public Sub New()
        TestDatabase.Fresh()
        ' The only client gets id 1, which is the value the tests select. VAT 0.19 is the rate the
        ' totals below are worked with.
        TestDatabase.Execute(TestDatabase.Path, "INSERT INTO Client (RS, Addresse) VALUES ('Sarl Atlas', 'Alger')")
        MySettings.Default.tva = 0.19F
        MySettings.Default.currency = "Dinar"
        MySettings.Default.curencyc = "Centime"
        username = "admin"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window In Application.OpenForms.Cast(Of Form)().ToList()
            window.Dispose()
        Next
    End Sub

    ''' <summary>A line: designation, VAT box, quantity, unit price.</summary>
    Private Shared Sub AddLine(grid As DataGridView, row As Integer, designation As String, vat As Boolean, quantity As Double, price As Double)
        Screens.Enter(grid, row, 1, designation)
        Screens.Enter(grid, row, 2, vat)
        Screens.Enter(grid, row, 6, quantity)
        Screens.Enter(grid, row, 8, price)
        ' Focusing the grid last lets the final edit take effect before the test reads any total.
        Screens.Focus(grid)
    End Sub

    ''' <summary>Stores invoice number with one line of 2 × 500 and VAT 190, cash.</summary>
    Private Shared Sub StoreInvoice(number As String)
        ' The header holds a total of 1000 for client 1, VAT 190, 20 in the next field and
        ' purchase order BC-7. Reopened, its TTC is 1000 + 190 + 20 = 1210.
        Call New FacturesTableAdapter().Insert(number, Now.Date, 1000, "1", "190", "20", 0, "Espèce", "", Now.Date, "BC-7", "0")
        Call New DFacturesTableAdapter().Insert(number, "Papier", 2, 500, 1000, "U", True, False, "0.19", "")
    End Sub

    <Fact>
    Public Sub ANewInvoiceIsNumberedTotalledAndSavedWithItsLines()
        Dim screen As New NFacture()
        screen.Show()
        screen.ComboBox1.SelectedValue = 1
        screen.ComboBox2.SelectedItem = "Espèce"
        AddLine(screen.DataGridView2, 0, "Papier", True, 2, 500)
        AddLine(screen.DataGridView2, 1, "Encre", False, 1, 100)

        Dim seen = Screens.Run(AddressOf screen.Button1.PerformClick)

        ' Papier 2 × 500 = 1000 with VAT and Encre 1 × 100 without give HT 1100, VAT 1000 × 0.19 =
        ' 190 and a cash stamp of 20, so TTC is 1100 + 190 + 20 = 1310. The stored Somme is the
        ' HT, 1100.
        Assert.Equal("001/" & Year, screen.Tx_nf.Text)
        Assert.Equal(FormatNumber(1100), screen.Lb_sommeht.Text)
        Assert.Equal(FormatNumber(190), screen.Lb_sommetva.Text)
        Assert.Equal(FormatNumber(20), screen.Lb_sommetimbre.Text)
        Assert.Equal(FormatNumber(1310), screen.Lb_sommettc.Text)
        Assert.Equal({"L’opération est effectuée avec succès"}, seen.Messages)
        Assert.Equal(1100.0, CDbl(TestDatabase.Scalar("SELECT Somme FROM Factures WHERE id = '001/" & Year & "' AND IdClient = '1'")))
        Assert.Equal(2L, TestDatabase.Scalar("SELECT COUNT(*) FROM DFactures WHERE id = '001/" & Year & "'"))
    End Sub

    <Fact>
    Public Sub SavingChecksTheListThePaymentModeAndTheClient()
        Dim screen As New NFacture()
        screen.Show()
        screen.ComboBox1.SelectedValue = 1
        screen.ComboBox2.SelectedItem = "Chèque"
        Screens.Focus(screen.DataGridView2)
        ' Three saves, each missing one thing, show the order of checks: the empty list first,
        ' then the payment mode, then the client. Each gives its own single message, and nothing
        ' is stored.
        Dim emptyList = Screens.Run(AddressOf screen.Button1.PerformClick).Messages
        AddLine(screen.DataGridView2, 0, "Papier", True, 2, 500)
        screen.ComboBox2.SelectedIndex = -1
        Dim noMode = Screens.Run(AddressOf screen.Button1.PerformClick).Messages
        screen.ComboBox2.SelectedItem = "Chèque"
        screen.ComboBox1.SelectedIndex = -1
        Dim noClient = Screens.Run(AddressOf screen.Button1.PerformClick).Messages

        Assert.Equal({"la liste est vide.."}, emptyList)
        Assert.Equal({"séléctionnez le mode de paiement ...!"}, noMode)
        Assert.Equal({"séléctionnez un client ...!"}, noClient)
        Assert.Equal(0L, TestDatabase.Scalar("SELECT COUNT(*) FROM Factures"))
    End Sub

    <Fact>
    Public Sub TheArabicInvoiceRefusesAnEmptyList()
        Dim screen As New nfa()
        screen.Show()
        screen.ComboBox1.SelectedValue = 1
        screen.ComboBox2.SelectedItem = "نقدا"
        Screens.Focus(screen.DataGridView2)

        ' With a client and a mode chosen, only the empty list can stop this save.
        Dim seen = Screens.Run(AddressOf screen.Button1.PerformClick)

        Assert.Equal({"قائمة العروض فارغة....."}, seen.Messages)
        Assert.Equal(0L, TestDatabase.Scalar("SELECT COUNT(*) FROM Factures"))
    End Sub

    <Fact>
    Public Sub AnInvoiceReopensByNumberAndAnUnknownNumberIsReported()
        StoreInvoice("004/" & Year)
        Dim screen As New NFacture()
        screen.Show()
        screen.Tx_nf.Text = "004/" & Year
        screen.Bt_openFacture.PerformClick()
        Dim grid = screen.DataGridView2

        Assert.Equal("Papier", grid.Rows(0).Cells(1).Value)
        ' Column 9 holds the line amount read back from the stored 1000, and BC-7 returns in the
        ' purchase-order box.
        Assert.Equal(1000.0, CDbl(grid.Rows(0).Cells(9).Value))
        Assert.Equal(FormatNumber(1210), screen.Lb_sommettc.Text)
        Assert.Equal("BC-7", screen.Tx_BonCom.Text)
        screen.Tx_nf.Text = "999/" & Year
        ' An unknown number gives exactly one message.
        Assert.Equal({"Facture introuvable...."}, Screens.Run(AddressOf screen.Bt_openFacture.PerformClick).Messages)
    End Sub

    <Fact>
    Public Sub AReopenedInvoiceKeepsTheQuantityAndPriceOfALineWithAnUntickedVatBox()
        Dim screen As New NFacture()
        screen.Show()
        screen.ComboBox1.SelectedValue = 1
        screen.ComboBox2.SelectedItem = "Espèce"
        Screens.Enter(screen.DataGridView2, 0, 1, "Encre noire")
        Screens.Enter(screen.DataGridView2, 0, 6, 3)
        Screens.Enter(screen.DataGridView2, 0, 8, 150)
        Screens.Focus(screen.DataGridView2)
        Screens.Run(AddressOf screen.Button1.PerformClick)

        Dim reopened As New NFacture()
        reopened.Show()
        reopened.Tx_nf.Text = "001/" & Year
        reopened.Bt_openFacture.PerformClick()

        ' The VAT box was never ticked, yet reopening brings back quantity 3 and unit price 150 as
        ' entered.
        Assert.Equal(3.0, CDbl(reopened.DataGridView2.Rows(0).Cells(6).Value))
        Assert.Equal(150.0, CDbl(reopened.DataGridView2.Rows(0).Cells(8).Value))
    End Sub

    <Fact>
    Public Sub AReopenedInvoiceShowsItsStoredAmountAndDutyAndIsNotSavedTwice()
        ' A line of 4 × 100 in units of 3 (amount 1200), VAT 228 and duty 40.
        Call New FacturesTableAdapter().Insert("005/" & Year, Now.Date, 1200, "1", "228", "0", 0, "Chèque", "C-1", Now.Date, "", "40")
        Call New DFacturesTableAdapter().Insert("005/" & Year, "Gaz", 4, 100, 1200, "3", True, True, "0.19", "")
        Dim french As New NFacture()
        french.Show()
        french.Tx_nf.Text = "005/" & Year
        french.Bt_openFacture.PerformClick()
        Dim arabic As New nfa()
        arabic.Show()
        arabic.Tx_nf.Text = "005/" & Year
        arabic.Bt_openFacture.PerformClick()
        ' Both screens must show the stored amount and duty, giving TTC 1200 + 228 + 40 = 1468.
        For Each shown In {(french.DataGridView2, french.Lb_mtax, french.Lb_sommettc), (arabic.DataGridView2, arabic.Lb_mtax, arabic.Lb_sommettc)}
            Screens.Focus(shown.Item1)
            Assert.Equal(1200.0, CDbl(shown.Item1.Rows(0).Cells(9).Value))
            Assert.Equal(FormatNumber(40), shown.Item2.Text)
            Assert.Equal(FormatNumber(1468), shown.Item3.Text)
        Next
        ' Under Mono the reopened invoice's client is not shown, and the Arabic screen names its
        ' payment modes in Arabic; both are picked again.
        french.ComboBox1.SelectedValue = 1
        arabic.ComboBox1.SelectedValue = 1
        arabic.ComboBox2.SelectedItem = "صك بنكي"

        ' Saving a number that already exists is refused on each screen, so DFactures still holds
        ' its single line.
        Assert.Equal({"la facture existe déjà...."}, Screens.Run(AddressOf french.Button1.PerformClick).Messages)
        Assert.Equal({"الفاتورة موجودة"}, Screens.Run(AddressOf arabic.Button1.PerformClick).Messages)
        Assert.Equal(1L, TestDatabase.Scalar("SELECT COUNT(*) FROM DFactures"))
    End Sub

    <Fact>
    Public Sub TheGridZeroesALineWithATextPriceAndCountsATextUnitAsOneInTheDuty()
        TestDatabase.Execute(TestDatabase.Path, "INSERT INTO Client (RS) VALUES ('Beta')")
        Dim screen As New NFacture()
        screen.Show()
        screen.ComboBox1.SelectedValue = 2
        ' OnMouseHover is protected, so it is raised through reflection. The check below shows
        ' that hovering leaves client 2 selected.
        GetType(Control).GetMethod("OnMouseHover", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(screen.ComboBox1, {EventArgs.Empty})
        Dim grid = screen.DataGridView2
        AddLine(grid, 0, "Papier", False, 2, 500)
        ' A text price zeroes the amount of row 0 and, since it is the only line so far, the HT
        ' total too.
        Screens.Enter(grid, 0, 8, "abc")
        Dim amountOfTextPrice = grid.Rows(0).Cells(9).Value
        Dim totalOfTextPrice = screen.Lb_sommeht.Text
        AddLine(grid, 1, "Gaz", False, 4, 100)
        ' Row 1 gets the text unit kg, a tick in column 4, 5 in column 5 and quantity 4. Its
        ' amount is 4 × 100 = 400 and the duty is 20, which matches 4 × 5 with kg counted as one.
        Screens.Enter(grid, 1, 7, "kg")
        Screens.Enter(grid, 1, 4, True)
        Screens.Enter(grid, 1, 5, "5")
        Screens.Enter(grid, 1, 6, 4)

        Assert.Equal(2, CInt(screen.ComboBox1.SelectedValue))
        Assert.Equal(0.0, CDbl(amountOfTextPrice))
        Assert.Equal(FormatNumber(0), totalOfTextPrice)
        Assert.Equal(400.0, CDbl(grid.Rows(1).Cells(9).Value))
        Assert.Equal(FormatNumber(20), screen.Lb_mtax.Text)
    End Sub

    <Fact>
    Public Sub ThePrintedInvoiceHoldsTheCompanyInvoiceClientLinesTotalsAndWords()
        ' The company name comes from settings and lands in DataTable1 of the printed report.
        MySettings.Default.rs = "Imprimerie du Port"
        StoreInvoice("004/" & Year)
        Dim screen As New NFacture()
        screen.Show()
        screen.Tx_nf.Text = "004/" & Year
        screen.Bt_openFacture.PerformClick()
        Screens.Focus(screen.DataGridView2)

        screen.Bt_ipm.PerformClick()

        ' Printing opens a single RapFactureg window. In its DataTable6 the fourth row carries the
        ' TTC 1210, which DataTable7 gives in French words.
        Dim report = Application.OpenForms.OfType(Of RapFactureg)().Single().facturerap
        Assert.Equal("Imprimerie du Port", report.DataTable1.Rows(0)("rs"))
        Assert.Equal("004/" & Year, report.DataTable2.Rows(0)("no"))
        Assert.Equal("Sarl Atlas", report.DataTable5.Rows(0)("RS"))
        Assert.Equal("Papier", report.DataTable3.Rows(0)("Désignation"))
        Assert.Equal(FormatNumber(1210), report.DataTable6.Rows(3)("Montant"))
        Assert.Equal("mille deux cent dix Dinars", report.DataTable7.Rows(0)(0))
    End Sub

    <Fact>
    Public Sub TheArabicPrintedInvoiceHasTheTotalInWordsOfTheCurrency()
        MySettings.Default.currency = "دينار"
        StoreInvoice("004/" & Year)
        Dim screen As New nfa()
        screen.Show()
        screen.Tx_nf.Text = "004/" & Year
        screen.Bt_openFacture.PerformClick()
        Screens.Focus(screen.DataGridView2)

        screen.Bt_ipm.PerformClick()

        Dim report = Application.OpenForms.OfType(Of RapFactureAr)().Single().facturerap
        Assert.Equal("004/" & Year, report.DataTable2.Rows(0)("no"))
        ' The total is 1210, so its Arabic wording must begin with the word for a thousand and
        ' contain the currency set above.
        Assert.StartsWith("ألف", CStr(report.DataTable7.Rows(0)(0)).Trim())
        Assert.Contains("دينار", CStr(report.DataTable7.Rows(0)(0)))
    End Sub

    <Theory>
    <InlineData(1000, 20)>
    <InlineData(10000, 100)>
    <InlineData(300000, 2500)>
    Public Sub TheCashStampIsTwentyOnePercentOrCapped(total As Double, stamp As Double)
        Dim screen As New NFacture()
        screen.Show()
        screen.ComboBox2.SelectedItem = "Espèce"
        ' With no VAT and a cash payment, a total of 1000 gives a stamp of 20, 10000 gives 100 and
        ' 300000 gives 2500. TTC is total plus stamp, as in 1000 + 20 = 1020.
        AddLine(screen.DataGridView2, 0, "Papier", False, 1, total)

        Assert.Equal(FormatNumber(stamp), screen.Lb_sommetimbre.Text)
        Assert.Equal(FormatNumber(total + stamp), screen.Lb_sommettc.Text)
    End Sub

    <Fact>
    Public Sub AVatRateBelowAHundredIsAPercentage()
        Dim screen As New NFacture()
        screen.Show()
        AddLine(screen.DataGridView2, 0, "Papier", True, 1, 1000)
        ' A rate of 9 is stored as 0.09, and the VAT on the 1000 line becomes 1000 × 0.09 = 90.
        Screens.Enter(screen.DataGridView2, 0, 3, "9")
        Screens.Enter(screen.DataGridView2, 0, 8, "1000")

        Assert.Equal(0.09, CDbl(screen.DataGridView2.Rows(0).Cells(3).Value), 6)
        Assert.Equal(FormatNumber(90), screen.Lb_sommetva.Text)
        ' Leaving the converted rate again keeps it.
        Screens.Enter(screen.DataGridView2, 0, 3, "0.09")
        Screens.Enter(screen.DataGridView2, 0, 8, "1000")
        Assert.Equal(FormatNumber(90), screen.Lb_sommetva.Text)
    End Sub

    <Theory>
    <InlineData("", "001")>
    <InlineData("009", "010")>
    <InlineData("099", "100")>
    Public Sub InvoiceNumbersCountOnWithinTheYear(last As String, expected As String)
        ' Last year's higher 120 and the non-numeric abc must both be ignored. With none this year
        ' the next number is 001, after 009 it is 010, and after 099 it is 100, three digits in
        ' each case.
        Call New FacturesTableAdapter().Insert("120/" & (Now.Year - 1), Now.Date.AddYears(-1), 1, "1", "0", "0", 0, "Autre", "", Now.Date, "", "0")
        If last <> "" Then StoreInvoice(last & "/" & Year)
        StoreInvoice("abc")

        ' incrNF is called on screens never shown, and the French and Arabic screens must agree.
        Assert.Equal(expected & "/" & Year, New NFacture().incrNF(Nothing))
        Assert.Equal(expected & "/" & Year, New nfa().incrNF(Nothing))
    End Sub
End Class
