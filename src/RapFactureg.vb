' Builds a printable invoice for the ReportViewer from the invoice key stored in the form's Tag,
' which must be set before the form loads. The form loads data through table adapters into
' FacturationDataSet and facturerap. It then refills Factures, Client and DFactures for that one
' invoice and copies their values, plus company settings and computed totals, into the facturerap
' DataTable1 to DataTable7 rows that the report reads. The viewer refreshes only after every row
' has been added.
Imports Microsoft.Reporting.WinForms

Public Class RapFactureg
    ''' <summary>
    ''' Used only to turn the invoice total into words for DataTable7.
    ''' </summary>
    Dim toLeter As New NBToLetter
    Private Sub RapFactureg_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.DFacturesTableAdapter1.Fill(Me.FacturationDataSet.DFactures)
        Me.ClientTableAdapter.Fill(Me.FacturationDataSet.Client)
        Me.FacturesTableAdapter1.Fill(Me.FacturationDataSet.Factures)

        Me.LogoTableAdapter.Fill(Me.facturerap.logo)
        Me.FacturesTableAdapter.Fill(Me.facturerap.Factures)
        Me.DFacturesTableAdapter.Fill(Me.facturerap.DFactures)

        Dim iref As DataRow
        ' The logo row is added only when a stored logo exists, taking the first column of the
        ' first row.
        If Me.facturerap.logo.Rows.Count <> 0 Then

            iref = Me.facturerap.logo.Rows(0)
            Me.facturerap.DataTable4.AddDataTable4Row(iref(0))
        End If

        Dim ind As Integer


        ' Clearing before FillBy leaves only the invoice matching the Tag, so Rows(0) below is
        ' that invoice; if none matches, Rows(0) throws.
        Me.FacturationDataSet.Factures.Clear()
        FacturesTableAdapter1.FillBy(Me.FacturationDataSet.Factures, Me.Tag)
        ' The client is looked up by column 3 of the invoice row, and Client.Rows(0) is then read
        ' as that client.
        ClientTableAdapter.FillBy(FacturationDataSet.Client, Me.FacturationDataSet.Factures.Rows(0)(3))

        Me.facturerap.DataTable2.AddDataTable2Row(Me.Tag.ToString(), Me.FacturationDataSet.Factures.Rows(0)(1), Me.FacturationDataSet.Factures.Rows(0)(2),
                                                  Me.FacturationDataSet.Factures.Rows(0)(3), Me.FacturationDataSet.Factures.Rows(0)(4),
                                                  Me.FacturationDataSet.Factures.Rows(0)(5), Me.FacturationDataSet.Factures.Rows(0)(8),
                                                  Me.FacturationDataSet.Factures.Rows(0)(7), Me.FacturationDataSet.Factures.Rows(0)(8),
                                                  Me.FacturationDataSet.Client.Rows(0)(0), Me.FacturationDataSet.Factures.Rows(0)(10), My.Settings.Activite)

        Dim clientnom As String = Nothing
        Dim clientpn As String = Nothing
        Dim rsc As String = Nothing
        Dim rcc As String = Nothing
        Dim ric As String = Nothing
        Dim aic As String = Nothing
        Dim nartc As String = Nothing


        ' Each DBNull client column is turned into Nothing before it is passed to
        ' AddDataTable5Row.
        If Not IsDBNull(Me.FacturationDataSet.Client.Rows(0)(0)) Then
            clientnom = Me.FacturationDataSet.Client.Rows(0)(0)
        Else
            clientnom = Nothing
        End If
        If Not IsDBNull(Me.FacturationDataSet.Client.Rows(0)(1)) Then
            clientpn = Me.FacturationDataSet.Client.Rows(0)(1)
        Else
            clientpn = Nothing
        End If
        If Not IsDBNull(Me.FacturationDataSet.Client.Rows(0)(2)) Then
            ric = Me.FacturationDataSet.Client.Rows(0)(2)
        Else
            ric = Nothing
        End If

        If Not IsDBNull(Me.FacturationDataSet.Client.Rows(0)(6)) Then
            rsc = Me.FacturationDataSet.Client.Rows(0)(6)
        Else
            rsc = Nothing
        End If

        If Not IsDBNull(Me.FacturationDataSet.Client.Rows(0)(4)) Then
            rcc = Me.FacturationDataSet.Client.Rows(0)(4)
        Else
            rcc = Nothing
        End If

        If Not IsDBNull(Me.FacturationDataSet.Client.Rows(0)(5)) Then
            aic = Me.FacturationDataSet.Client.Rows(0)(5)
        Else
            aic = Nothing
        End If
        If Not IsDBNull(Me.FacturationDataSet.Client.Rows(0)("nart")) Then
            nartc = Me.FacturationDataSet.Client.Rows(0)("nart")
        Else
            nartc = Nothing
        End If

        Me.facturerap.DataTable5.AddDataTable5Row(Me.FacturationDataSet.Client.Rows(0)(7), clientnom, clientpn, ric, rsc,
                                                  rcc, aic, nartc)

        Me.FacturationDataSet.DFactures.Clear()
        ' The invoice lines are reloaded for the same Tag, so the loop below adds only this
        ' invoice's lines.
        DFacturesTableAdapter1.FillBy(Me.FacturationDataSet.DFactures, Me.Tag.ToString())

        ' Line numbers start at 1 (ind + 1), and columns 3 and 4 go through FormatNumber with the
        ' default regional number format.
        For ind = 0 To Me.FacturationDataSet.DFactures.Rows.Count - 1
            Me.facturerap.DataTable3.AddDataTable3Row(ind + 1, Me.FacturationDataSet.DFactures.Rows(ind)(1), Me.FacturationDataSet.DFactures.Rows(ind)(2), FormatNumber(Me.FacturationDataSet.DFactures.Rows(ind)(3)), FormatNumber(Me.FacturationDataSet.DFactures.Rows(ind)(4)), Me.FacturationDataSet.DFactures.Rows(ind)(5))
        Next
        Me.facturerap.DataTable1.AddDataTable1Row(Module1.username, My.Settings.Addresse.ToString(), My.Settings.NIS.ToString(), My.Settings.MF.ToString(), My.Settings.AI.ToString(),
                                                  My.Settings.RIB.ToString(), My.Settings.rs.ToString(), My.Settings.Tel.ToString(), My.Settings.RC.ToString(), My.Settings.logo,
                                                  My.Settings.Lacation.ToString())
        Me.facturerap.DataTable6.AddDataTable6Row("TOTAL HT :", FormatNumber(Me.FacturationDataSet.Factures.Rows(0)(2)))
        Me.facturerap.DataTable6.AddDataTable6Row("TVA :", FormatNumber(Me.FacturationDataSet.Factures.Rows(0)(4)))
        Me.facturerap.DataTable6.AddDataTable6Row("TIMBRE :", FormatNumber(Me.FacturationDataSet.Factures.Rows(0)(5)))
        ' TTC is the sum of columns 2, 4 and 5; for example, 1000 + 190 + 10 gives 1200.
        Me.facturerap.DataTable6.AddDataTable6Row("MONTANT TTC :", FormatNumber(Me.FacturationDataSet.Factures.Rows(0)(2) + Me.FacturationDataSet.Factures.Rows(0)(4) + Me.FacturationDataSet.Factures.Rows(0)(5)))

        ' The same sum as the TTC line is spelled out in words, using the currency names from
        ' settings.
        Me.facturerap.DataTable7.AddDataTable7Row(toLeter.NbEnLettres(Me.FacturationDataSet.Factures.Rows(0)(2) + Me.FacturationDataSet.Factures.Rows(0)(4) + Me.FacturationDataSet.Factures.Rows(0)(5), My.Settings.currency, My.Settings.curencyc, 2))

        ' The refresh comes last so the report renders the tables after all rows have been added.
        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
