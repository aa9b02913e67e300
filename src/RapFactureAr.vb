' Builds the rows for a single invoice report when the form loads, then refreshes the report
' viewer. It fills two typed datasets through table adapters: one for the invoice, its client and
' its detail lines, and `facturerap` as the report's data source. The form's `Tag` holds the
' invoice key; the code uses it to select the invoice and its detail lines. Values are copied into
' the `facturerap` tables with the `Add...Row` methods, and these tables must be complete before
' `RefreshReport` runs.
Imports Microsoft.Reporting.WinForms
Public Class RapFactureAr

    Private Sub RapFactureg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DFacturesTableAdapter1.Fill(Me.FacturationDataSet.DFactures)
        Me.ClientTableAdapter.Fill(Me.FacturationDataSet.Client)
        Me.FacturesTableAdapter1.Fill(Me.FacturationDataSet.Factures)
        Me.LogoTableAdapter.Fill(Me.facturerap.logo)
        Me.FacturesTableAdapter.Fill(Me.facturerap.Factures)
        Me.DFacturesTableAdapter.Fill(Me.facturerap.DFactures)
        ' The logo row is added only if the logo table has rows; only the first cell of the first
        ' row is used.
        If Me.facturerap.logo.Rows.Count <> 0 Then
            Me.facturerap.DataTable4.AddDataTable4Row(Me.facturerap.logo.Rows(0)(0))
        End If
        ' Clearing first leaves only the invoice matching `Tag`, so `Rows(0)` refers to it. If no
        ' invoice matches, `Rows(0)` throws here and the report is never refreshed.
        Me.FacturationDataSet.Factures.Clear()
        Me.FacturesTableAdapter1.FillBy(Me.FacturationDataSet.Factures, Tag)
        ' Column 3 of the invoice row is the key used to load the client, and `Client.Rows(0)`
        ' below also assumes a match.
        Me.ClientTableAdapter.FillBy(Me.FacturationDataSet.Client, FacturationDataSet.Factures.Rows(0)(3))
        Me.facturerap.DataTable2.AddDataTable2Row(Me.Tag.ToString, Me.FacturationDataSet.Factures.Rows(0)(1), Me.FacturationDataSet.Factures.Rows(0)(2), Me.FacturationDataSet.Factures.Rows(0)(3), Me.FacturationDataSet.Factures.Rows(0)(4), Me.FacturationDataSet.Factures.Rows(0)(5), Me.FacturationDataSet.Factures.Rows(0)(8), Me.FacturationDataSet.Factures.Rows(0)(7), Me.FacturationDataSet.Factures.Rows(0)(8), Me.FacturationDataSet.Client.Rows(0)(0), Me.FacturationDataSet.Factures.Rows(0)(10), My.Settings.Activite)
        Dim nom As String = Nothing
        Dim adresse As String = Nothing
        Dim tel As String = Nothing
        Dim rc As String = Nothing
        Dim mf As String = Nothing
        Dim nis As String = Nothing
        Dim art As String = Nothing

        ' Each `DBNull` client column becomes `Nothing` before it goes into `DataTable5`. Columns
        ' map out of order: `rc` comes from 6, `mf` from 4 and `nis` from 5. Column 3 is not
        ' copied.
        If Not IsDBNull(Me.FacturationDataSet.Client.Rows(0)(0)) Then
            nom = Me.FacturationDataSet.Client.Rows(0)(0)
        Else
            nom = Nothing
        End If
        If Not IsDBNull(Me.FacturationDataSet.Client.Rows(0)(1)) Then
            adresse = Me.FacturationDataSet.Client.Rows(0)(1)
        Else
            adresse = Nothing
        End If
        If Not IsDBNull(Me.FacturationDataSet.Client.Rows(0)(2)) Then
            tel = Me.FacturationDataSet.Client.Rows(0)(2)
        Else
            tel = Nothing
        End If
        If Not IsDBNull(Me.FacturationDataSet.Client.Rows(0)(6)) Then
            rc = Me.FacturationDataSet.Client.Rows(0)(6)
        Else
            rc = Nothing
        End If
        If Not IsDBNull(Me.FacturationDataSet.Client.Rows(0)(4)) Then
            mf = Me.FacturationDataSet.Client.Rows(0)(4)
        Else
            mf = Nothing
        End If
        If Not IsDBNull(Me.FacturationDataSet.Client.Rows(0)(5)) Then
            nis = Me.FacturationDataSet.Client.Rows(0)(5)
        Else
            nis = Nothing
        End If
        If Not IsDBNull(Me.FacturationDataSet.Client.Rows(0)("nart")) Then
            art = Me.FacturationDataSet.Client.Rows(0)("nart")
        Else
            art = Nothing
        End If
        Me.facturerap.DataTable5.AddDataTable5Row(Me.FacturationDataSet.Client.Rows(0)(7), nom, adresse, tel, rc, mf, nis, art)
        ' The detail lines are cleared and then refilled for the same `Tag`, so lines from other
        ' invoices don't appear.
        Me.FacturationDataSet.DFactures.Clear()
        Me.DFacturesTableAdapter1.FillBy(Me.FacturationDataSet.DFactures, Me.Tag.ToString)
        ' Lines are numbered from 1. Columns 3 and 4 are turned into strings by `FormatNumber`
        ' using the current regional settings.
        For i = 0 To Me.FacturationDataSet.DFactures.Rows.Count - 1
            Me.facturerap.DataTable3.AddDataTable3Row(i + 1, Me.FacturationDataSet.DFactures.Rows(i)(1), Me.FacturationDataSet.DFactures.Rows(i)(2), FormatNumber(Me.FacturationDataSet.DFactures.Rows(i)(3)), FormatNumber(Me.FacturationDataSet.DFactures.Rows(i)(4)), Me.FacturationDataSet.DFactures.Rows(i)(5))
        Next
        Me.facturerap.DataTable1.AddDataTable1Row(username, My.Settings.Addresse.ToString, My.Settings.NIS.ToString, My.Settings.MF.ToString, My.Settings.AI.ToString, My.Settings.RIB.ToString, My.Settings.rs.ToString, My.Settings.Tel.ToString, My.Settings.RC.ToString, My.Settings.logo, My.Settings.Lacation.ToString)
        ' The four summary rows pair a fixed label with a formatted amount. The last row sums
        ' invoice columns 2, 4 and 5; for example, 1000 + 190 + 10 gives 1200.
        Me.facturerap.DataTable6.AddDataTable6Row("المجموع خارج الرسوم", FormatNumber(Me.FacturationDataSet.Factures.Rows(0)(2)))
        Me.facturerap.DataTable6.AddDataTable6Row("ضريبة الرسم", FormatNumber(Me.FacturationDataSet.Factures.Rows(0)(4)))
        Me.facturerap.DataTable6.AddDataTable6Row("ضريبة الطابع", FormatNumber(Me.FacturationDataSet.Factures.Rows(0)(5)))
        Me.facturerap.DataTable6.AddDataTable6Row("المجموع بكل الرسوم", FormatNumber(Me.FacturationDataSet.Factures.Rows(0)(2) + Me.FacturationDataSet.Factures.Rows(0)(4) + Me.FacturationDataSet.Factures.Rows(0)(5)))
        ' The currency setting picks the converter that spells out the same three-column total. If
        ' the currency matches none of the listed values, `DataTable7` gets no row.
        If My.Settings.currency = "دينار" Or My.Settings.currency = "Dinar" Then
            Dim str As NumberToWords = New NumberToWords
            Me.facturerap.DataTable7.AddDataTable7Row(str.getWords(Me.FacturationDataSet.Factures.Rows(0)(2) + Me.FacturationDataSet.Factures.Rows(0)(4) + Me.FacturationDataSet.Factures.Rows(0)(5)))
        ElseIf My.Settings.currency = "جنيه" Then
            Dim str As nbtolaterDj = New nbtolaterDj
            Me.facturerap.DataTable7.AddDataTable7Row(str.getWords(Me.FacturationDataSet.Factures.Rows(0)(2) + Me.FacturationDataSet.Factures.Rows(0)(4) + Me.FacturationDataSet.Factures.Rows(0)(5)))
        ElseIf My.Settings.currency = "درهم" Then
            Dim str As nbtolaterder = New nbtolaterder
            Me.facturerap.DataTable7.AddDataTable7Row(str.getWords(Me.FacturationDataSet.Factures.Rows(0)(2) + Me.FacturationDataSet.Factures.Rows(0)(4) + Me.FacturationDataSet.Factures.Rows(0)(5)))
        ElseIf My.Settings.currency = "ريـال" Then
            Dim str As nbtolaterRial = New nbtolaterRial
            Me.facturerap.DataTable7.AddDataTable7Row(str.getWords(Me.FacturationDataSet.Factures.Rows(0)(2) + Me.FacturationDataSet.Factures.Rows(0)(4) + Me.FacturationDataSet.Factures.Rows(0)(5)))
        End If


        ' The refresh is done last so the report reads the fully populated tables.
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
