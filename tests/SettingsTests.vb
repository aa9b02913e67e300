Imports Facturation.FacturationDataSetTableAdapters
Imports Facturation.My

''' <summary>
''' The company settings and logo screens (Parametre, Parar).
''' </summary>
Public Class SettingsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test starts from a new database file and
    ''' an empty application data folder made by TestDatabase.Fresh.
    ''' </summary>
    Public Sub New()
        TestDatabase.Fresh()
    End Sub

    ''' <summary>
    ''' Runs after each test. The open forms are copied with ToList first, because disposing a form
    ''' removes it from Application.OpenForms while the loop is still enumerating it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window In Application.OpenForms.Cast(Of Form)().ToList()
            window.Dispose()
        Next
    End Sub

    ''' <summary>Writes a blank PNG image of the given width.</summary>
    Private Shared Function ImageFile(width As Integer) As String
        ' The facturation-tests folder already exists, because Fresh created a subfolder in it in
        ' the constructor. The Guid keeps the 30 and 60 pixel files of one test apart.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "facturation-tests", Guid.NewGuid().ToString() & ".png")
        ' The height is fixed. The tests tell which logo is shown only by its width.
        Using picture As New Bitmap(width, 10)
            picture.Save(path, Imaging.ImageFormat.Png)
        End Using
        Return path
    End Function

    <Fact>
    Public Sub SavedCompanySettingsAreThereAfterAReload()
        ' Showing the form first runs its Load handler before the fields are filled in.
        Dim screen As New Parametre()
        screen.Show()
        screen.Tx_rs.Text = "Imprimerie du Port"
        screen.Tx_tel.Text = "021 11 22 33"
        screen.Tx_tva.Text = "0.09"
        screen.Cb_devise.Text = "Euro"

        ' Saving opens a message box that blocks the click. Screens.Run answers that box and
        ' records its text.
        Dim seen = Screens.Run(AddressOf screen.Button1.PerformClick)
        ' Reload rereads the stored settings, so the assertions check what was written rather than
        ' the values still held in memory.
        MySettings.Default.Reload()
        ' The Arabic screen, opened after the reload, shows the same settings that the French
        ' screen saved.
        Dim arabic As New Parar()
        arabic.Show()

        Assert.Equal({"enregistrement avec succées"}, seen.Messages)
        Assert.Equal("Imprimerie du Port", MySettings.Default.rs)
        Assert.Equal(0.09F, MySettings.Default.tva)
        Assert.Equal("021 11 22 33", arabic.Tx_tel.Text)
        Assert.Equal("Euro", arabic.Cb_curr.Text)
    End Sub

    <Fact>
    Public Sub AnEmptyRateIsRefusedAndNoSettingChanges()
        ' This is set in memory only. The test then checks that a refused save leaves it
        ' unchanged.
        MySettings.Default.rs = "Imprimerie du Port"
        Dim french As New Parametre()
        Dim arabic As New Parar()
        french.Show()
        arabic.Show()
        french.Tx_rs.Text = "Autre"
        french.Tx_tva.Text = ""
        arabic.Tx_rs.Text = "Autre"
        arabic.Tx_tva.Text = ""

        ' Both screens refuse the same empty rate, and each answers in its own language.
        Assert.Equal({"Valeur numérique invalide"}, Screens.Run(AddressOf french.Button1.PerformClick).Messages)
        Assert.Equal({"قيمة رقمية غير صالحة"}, Screens.Run(AddressOf arabic.Button1.PerformClick).Messages)
        ' Both screens had "Autre" typed as the name, but the stored name is still the old one.
        Assert.Equal("Imprimerie du Port", MySettings.Default.rs)
    End Sub

    <Fact>
    Public Sub AStoredLogoIsReplacedAndShownAgainAndOnThePrintedInvoice()
        Dim french As New Parametre()
        french.Show()
        ' Button3 opens a file chooser, which is answered with the 30 pixel image. The wait below
        ' lets the picture load before the next step, for 5 s at most.
        Screens.Run(AddressOf french.Button3.PerformClick, ImageFile(30))
        Screens.Wait(Function() french.PictureBox1.Image?.Width = 30)
        Screens.Run(AddressOf french.Button2.PerformClick)
        Dim arabic As New Parar()
        arabic.Show()
        ' This is the width as the Arabic screen first loads it, so it shows the logo stored by
        ' the French screen.
        Dim first = arabic.PictureBox1.Image.Width
        Screens.Run(AddressOf arabic.Button3.PerformClick, ImageFile(60))
        Screens.Wait(Function() arabic.PictureBox1.Image?.Width = 60)
        Screens.Run(AddressOf arabic.Button2.PerformClick)
        ' An invoice numbered 001/2026 and one client give the report something to print. The
        ' report is told which invoice through Tag.
        Call New FacturesTableAdapter().Insert("001/2026", Now.Date, 10, "1", "0", "0", 0, "Autre", "", Now.Date, "", "0")
        TestDatabase.Execute(TestDatabase.Path, "INSERT INTO Client (RS) VALUES ('Sarl Atlas')")
        Dim report As New RapFactureg() With {.Tag = "001/2026"}
        report.Show()
        Dim again As New Parametre()
        again.Show()

        Assert.Equal(30, first)
        ' Two saves leave one row, so a second logo replaces the first rather than adding to it.
        Assert.Equal(1L, TestDatabase.Scalar("SELECT COUNT(*) FROM logo"))
        Assert.Equal(60, again.PictureBox1.Image.Width)
        ' The printed invoice carries the same bytes as the stored logo.
        Assert.Equal(TestDatabase.Scalar("SELECT image FROM logo"), report.facturerap.DataTable4.Rows(0)(0))
    End Sub
End Class
