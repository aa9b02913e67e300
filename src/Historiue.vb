' Lists stored invoices in TreeView1 and shows a chosen one in ReportViewer1 through the form's
' facturerap dataset. Four list builders each clear the tree and add one node per Factures row:
' Load and Bt_Tous list every invoice, Bt_Rech lists a date range, and Cb_client lists one
' client's invoices. Each node's text is "column 0 -- column 1 -- total -- client column 0". The
' click and delete handlers read the invoice key back as the text before the first " -- ", so all
' of them share that format. A node click, or an exact key typed in TextBox1, refills DataTable1
' to DataTable7 of facturerap and then refreshes the viewer, while the delete menu removes the
' invoice and its lines by the same key.
Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms

Public Class Historiue

    ''' <summary>
    ''' One converter for the form, used by both report builders to write the TTC total in words
    ''' into DataTable7.
    ''' </summary>
    Private toLeter As New NBToLetter()

    ''' <summary>
    ''' Reads every Factures row into a fresh dataset and collects column 0 of each as a string for
    ''' TextBox1's suggestions; an empty table gives an empty collection, so nothing is suggested.
    ''' </summary>
    Private Function autoComleteNFacture() As AutoCompleteStringCollection
        Dim DataSet1 As New FacturationDataSet
        Dim data As New FacturationDataSetTableAdapters.FacturesTableAdapter
        data.Fill(DataSet1.Factures)
        Dim i As Integer
        autoComleteNFacture = New AutoCompleteStringCollection

        For i = 0 To DataSet1.Factures.Rows.Count - 1
            ' Convert.ToString turns a DBNull key into an empty string instead of throwing.
            autoComleteNFacture.Add(Convert.ToString(DataSet1.Factures.Rows(i).Item(0)))
        Next
    End Function

    Private Sub Historiue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the logo and client tables bound to the form before the list is built.
        Me.LogoTableAdapter.Fill(Me.facturerap.logo)
        Me.ClientTableAdapter.Fill(Me.FacturationDataSet.Client)
        Dim DTF As New FacturationDataSet
        Dim daF As New FacturationDataSetTableAdapters.FacturesTableAdapter
        DTF.Factures.Clear()
        daF.Fill(DTF.Factures)
        TreeView1.Nodes.Clear()
        Dim nomclntn As String = Nothing
        For i = 0 To DTF.Factures.Rows.Count - 1
            Dim dac As New FacturationDataSetTableAdapters.ClientTableAdapter
            ' The invoice's column 3 is the key passed to ClientTableAdapter.FillBy, and column 0
            ' of Client's first row becomes the last part of the node text.
            dac.FillBy(DTF.Client, DTF.Factures.Rows(i).Item(3))
            ' Here, as in the other list builders, the amount shown is columns 2 + 4 + 5 (HT, TVA,
            ' TIMBRE), for example 1000 + 190 + 10 gives 1200. Double.Parse throws if any of the
            ' three is empty or not numeric.
            nomclntn = (DTF.Factures.Rows(i).Item(0) & " -- " & DTF.Factures.Rows(i).Item(1) & " -- " & FormatNumber(Double.Parse(DTF.Factures.Rows(i).Item(2)) + Double.Parse(DTF.Factures.Rows(i).Item(4)) + Double.Parse(DTF.Factures.Rows(i).Item(5))).ToString & " -- " & DTF.Client.Rows(0).Item(0)).ToString

            ' The same string serves as the node's key and its text.
            TreeView1.Nodes.Add(nomclntn, nomclntn)


        Next

        ' Suggestions are collected only here, so invoices added after Load are not suggested
        ' until Load runs again.
        TextBox1.AutoCompleteCustomSource = autoComleteNFacture()
        TextBox1.AutoCompleteMode = AutoCompleteMode.Suggest
        TextBox1.AutoCompleteSource = AutoCompleteSource.CustomSource
        ' Clearing the selection leaves the full list in place, because the client handler ignores
        ' index -1.
        Cb_client.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Rebuilds the full list the same way Load does, clearing the nodes first so that no invoice
    ''' appears twice.
    ''' </summary>
    Private Sub Bt_Tous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Tous.Click

        Dim DTF As New FacturationDataSet
        Dim daF As New FacturationDataSetTableAdapters.FacturesTableAdapter
        DTF.Factures.Clear()
        daF.Fill(DTF.Factures)
        TreeView1.Nodes.Clear()
        Dim nomclntn As String = Nothing
        For i = 0 To DTF.Factures.Rows.Count - 1
            Dim dac As New FacturationDataSetTableAdapters.ClientTableAdapter
            dac.FillBy(DTF.Client, DTF.Factures.Rows(i).Item(3))
            nomclntn = (DTF.Factures.Rows(i).Item(0) & " -- " & DTF.Factures.Rows(i).Item(1) & " -- " & FormatNumber(Double.Parse(DTF.Factures.Rows(i).Item(2)) + Double.Parse(DTF.Factures.Rows(i).Item(4)) + Double.Parse(DTF.Factures.Rows(i).Item(5))).ToString & " -- " & DTF.Client.Rows(0).Item(0)).ToString

            TreeView1.Nodes.Add(nomclntn, nomclntn)
        Next
    End Sub

    ''' <summary>
    ''' Builds the report for the clicked node by refilling DataTable1 to DataTable7 of the form's
    ''' facturerap from the invoice's key, then refreshing the viewer.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick


        ' The delete handler removes the selected node. This event also fires on right-click, so
        ' the node under the context menu is selected before the menu opens.
        TreeView1.SelectedNode = e.Node
        Dim actv, Addr, mail, nartn, rsn, niSn, RIBn As String

        Dim DataSet1 As New FacturationDataSet

        Dim da As New FacturationDataSetTableAdapters.DFacturesTableAdapter

        DataSet1.DFactures.Clear()
        da.Fill(DataSet1.DFactures)

        Dim daa As New FacturationDataSetTableAdapters.ClientTableAdapter

        DataSet1.Client.Clear()
        daa.Fill(DataSet1.Client)

        Dim dafff As New FacturationDataSetTableAdapters.FacturesTableAdapter


        DataSet1.Factures.Clear()
        dafff.Fill(DataSet1.Factures)

        Dim facturerapp As New Facturation.facturerap

        Dim dap As New Facturation.facturerapTableAdapters.logoTableAdapter

        facturerapp.logo.Clear()
        dap.Fill(facturerapp.logo)


        Dim daF As New facturerapTableAdapters.FacturesTableAdapter


        facturerapp.Factures.Clear()
        daF.Fill(facturerapp.Factures)

        Dim daFF As New facturerapTableAdapters.DFacturesTableAdapter

        facturerapp.DFactures.Clear()
        daFF.Fill(facturerapp.DFactures)
        ' DataTable4 gets column 0 of the first logo row only when such a row exists, so an empty
        ' logo table leaves DataTable4 empty instead of failing.
        Me.facturerap.logo.Clear()
        LogoTableAdapter.Fill(Me.facturerap.logo)

        Me.facturerap.DataTable4.Clear()
        If Me.facturerap.logo.Rows.Count <> 0 Then
            Me.facturerap.DataTable4.AddDataTable4Row(Me.facturerap.logo.Rows(0).Item(0))
        End If


        Dim nomfact As New FacturationDataSet
        Dim daNF As New FacturationDataSetTableAdapters.FacturesTableAdapter
        nomfact.Factures.Clear()
        ' The key is the text before the first " -- ", taken without the Trim the delete handler
        ' applies.
        daNF.FillBy(nomfact.Factures, Split(e.Node.Text, " -- ")(0))

        Dim daR As New FacturationDataSetTableAdapters.ClientTableAdapter
        nomfact.Client.Clear()
        ' Rows(0) is read without a count check, so a key with no Factures row throws here,
        ' whereas the TextBox1 path checks the count first.
        daR.FillBy(nomfact.Client, nomfact.Factures.Rows(0).Item(3))


        Me.facturerap.DataTable2.Clear()
        ' Values go in by position: the key, then Factures columns 1 to 5, 8, 7 and 8, then Client
        ' column 0, Factures column 10, and the Activite setting last.
        Me.facturerap.DataTable2.AddDataTable2Row(Split(e.Node.Text, " -- ")(0).ToString, nomfact.Factures.Rows(0).Item(1), nomfact.Factures.Rows(0).Item(2), nomfact.Factures.Rows(0).Item(3), nomfact.Factures.Rows(0).Item(4), nomfact.Factures.Rows(0).Item(5), nomfact.Factures.Rows(0).Item(8), nomfact.Factures.Rows(0).Item(7), nomfact.Factures.Rows(0).Item(8), nomfact.Client.Rows(0).Item(0), nomfact.Factures.Rows(0).Item(10), My.Settings.Activite)

        actv = Nothing
        Addr = Nothing
        mail = Nothing
        rsn = Nothing
        niSn = Nothing
        RIBn = Nothing
        nartn = Nothing

        ' The client fields from columns 0, 1, 2, 6, 4, 5 and "nart" each become Nothing when the
        ' cell is DBNull, so DataTable5 receives Nothing rather than DBNull for missing details.
        If Not IsDBNull(nomfact.Client.Rows(0).Item(0)) Then
            rsn = CStr(nomfact.Client.Rows(0).Item(0))
        Else
            rsn = Nothing
        End If
        If Not IsDBNull(nomfact.Client.Rows(0).Item(1)) Then
            Addr = CStr(nomfact.Client.Rows(0).Item(1))
        Else
            Addr = Nothing
        End If
        If Not IsDBNull(nomfact.Client.Rows(0).Item(2)) Then
            actv = CStr(nomfact.Client.Rows(0).Item(2))
        Else
            actv = Nothing
        End If
        If Not IsDBNull(nomfact.Client.Rows(0).Item(6)) Then
            mail = CStr(nomfact.Client.Rows(0).Item(6))
        Else
            mail = Nothing
        End If
        If Not IsDBNull(nomfact.Client.Rows(0).Item(4)) Then
            niSn = CStr(nomfact.Client.Rows(0).Item(4))
        Else
            niSn = Nothing
        End If

        If Not IsDBNull(nomfact.Client.Rows(0).Item(5)) Then
            RIBn = CStr(nomfact.Client.Rows(0).Item(5))
        Else
            RIBn = Nothing
        End If
        If Not IsDBNull(nomfact.Client.Rows(0).Item("nart")) Then
            nartn = CStr(nomfact.Client.Rows(0).Item("nart"))
        Else
            nartn = Nothing
        End If


        Me.facturerap.DataTable5.Clear()
        ' Client column 7 goes first and is passed without the DBNull check the other fields get.
        Me.facturerap.DataTable5.AddDataTable5Row(nomfact.Client.Rows(0).Item(7), rsn, Addr, actv, mail, niSn, RIBn, nartn)

        Dim daNFF As New FacturationDataSetTableAdapters.DFacturesTableAdapter
        Me.facturerap.DataTable3.Clear()
        nomfact.DFactures.Clear()
        ' The invoice lines are fetched with the same key as the header.
        daNFF.FillBy(nomfact.DFactures, Split(e.Node.Text, " -- ")(0))


        ' Line numbers are positions in the fetched rows, starting at 1, not stored values: three
        ' lines are numbered "1", "2" and "3". Column 0 of each line is not copied.
        For i = 0 To nomfact.DFactures.Rows.Count - 1
            Me.facturerap.DataTable3.AddDataTable3Row((i + 1).ToString, nomfact.DFactures.Rows(i).Item(1), nomfact.DFactures.Rows(i).Item(2), nomfact.DFactures.Rows(i).Item(3), nomfact.DFactures.Rows(i).Item(4), nomfact.DFactures.Rows(i).Item(5))
        Next

        Me.facturerap.DataTable1.Clear()
        ' The issuer block comes from username and My.Settings, not from the database.
        Me.facturerap.DataTable1.AddDataTable1Row(username, My.Settings.Addresse.ToString, My.Settings.NIS.ToString, My.Settings.MF.ToString, My.Settings.AI.ToString, My.Settings.RIB.ToString, My.Settings.rs.ToString, My.Settings.Tel.ToString, My.Settings.RC.ToString, My.Settings.logo, My.Settings.Lacation.ToString)

        Me.facturerap.DataTable6.Clear()
        ' Each of the four summary rows pairs a label with FormatNumber of column 2, 4 or 5, or of
        ' their sum, which is the same total the list text shows.
        Me.facturerap.DataTable6.AddDataTable6Row("TOTAL HT :", FormatNumber(nomfact.Factures.Rows(0).Item(2)))
        Me.facturerap.DataTable6.AddDataTable6Row("TVA :", FormatNumber(nomfact.Factures.Rows(0).Item(4)))
        Me.facturerap.DataTable6.AddDataTable6Row("TIMBRE :", FormatNumber(nomfact.Factures.Rows(0).Item(5)))
        Me.facturerap.DataTable6.AddDataTable6Row("MONTANT TTC :", FormatNumber(nomfact.Factures.Rows(0).Item(2) + nomfact.Factures.Rows(0).Item(4) + nomfact.Factures.Rows(0).Item(5)))

        Me.facturerap.DataTable7.Clear()
        ' The same total is converted to a string and passed to NbEnLettres with the two currency
        ' settings and 2, and the result becomes the single DataTable7 row.
        Me.facturerap.DataTable7.AddDataTable7Row(toLeter.NbEnLettres(CStr(nomfact.Factures.Rows(0).Item(2) + nomfact.Factures.Rows(0).Item(4) + nomfact.Factures.Rows(0).Item(5)), My.Settings.currency, My.Settings.curencyc, 2))

        ' Runs last, so the viewer redraws only after all seven tables have been refilled.
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Lists the invoices in a date range. Both picker values drop their time of day, and the upper
    ''' bound is midnight of the day after DTP_Fin, so an invoice at any time on the end day falls
    ''' below it.
    ''' </summary>
    Private Sub Bt_Rech_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Rech.Click

        Dim DTF As New FacturationDataSet
        Dim daF As New FacturationDataSetTableAdapters.FacturesTableAdapter
        DTF.Factures.Clear()
        daF.FillBy1(DTF.Factures, DTP_D.Value.Date, DTP_Fin.Value.Date.AddDays(1))
        TreeView1.Nodes.Clear()
        Dim nomclntn As String = Nothing
        For i = 0 To DTF.Factures.Rows.Count - 1
            Dim dac As New FacturationDataSetTableAdapters.ClientTableAdapter
            dac.FillBy(DTF.Client, DTF.Factures.Rows(i).Item(3))
            nomclntn = (DTF.Factures.Rows(i).Item(0) & " -- " & DTF.Factures.Rows(i).Item(1) & " -- " & FormatNumber(Double.Parse(DTF.Factures.Rows(i).Item(2)) + Double.Parse(DTF.Factures.Rows(i).Item(4)) + Double.Parse(DTF.Factures.Rows(i).Item(5))).ToString & " -- " & DTF.Client.Rows(0).Item(0)).ToString
            TreeView1.Nodes.Add(nomclntn, nomclntn)
        Next


    End Sub

    ''' <summary>
    ''' Runs on every change to TextBox1 and rebuilds the report only when the whole text matches an
    ''' invoice key, so a partly typed key leaves the previous report on screen.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        Dim DataSet1 As New FacturationDataSet

        Dim da As New FacturationDataSetTableAdapters.DFacturesTableAdapter

        DataSet1.DFactures.Clear()
        da.Fill(DataSet1.DFactures)

        Dim daa As New FacturationDataSetTableAdapters.ClientTableAdapter

        DataSet1.Client.Clear()
        daa.Fill(DataSet1.Client)

        Dim dafff As New FacturationDataSetTableAdapters.FacturesTableAdapter


        DataSet1.Factures.Clear()
        dafff.Fill(DataSet1.Factures)

        Dim facturerapp As New Facturation.facturerap

        Dim so As New Facturation.facturerapTableAdapters.logoTableAdapter


        facturerapp.logo.Clear()
        so.Fill(facturerapp.logo)

        Dim daFF As facturerapTableAdapters.DFacturesTableAdapter
        Dim daF As New facturerapTableAdapters.FacturesTableAdapter

        facturerapp.Factures.Clear()
        daF.Fill(facturerapp.Factures)

        daFF = New facturerapTableAdapters.DFacturesTableAdapter
        facturerapp.DFactures.Clear()
        daFF.Fill(facturerapp.DFactures)
        ' The logo tables are refilled before the match check, so they change even when the lookup
        ' below then finds nothing.
        Me.facturerap.logo.Clear()
        Me.facturerap.DataTable4.Clear()
        LogoTableAdapter.Fill(Me.facturerap.logo)

        If Me.facturerap.logo.Rows.Count <> 0 Then
            Me.facturerap.DataTable4.AddDataTable4Row(Me.facturerap.logo.Rows(0).Item(0))
        End If

        Dim nomfact As New FacturationDataSet
        Dim daNF As New FacturationDataSetTableAdapters.FacturesTableAdapter
        nomfact.Factures.Clear()
        daNF.FillBy(nomfact.Factures, TextBox1.Text)
        ' Text with no matching invoice stops here, before any Rows(0) read.
        If nomfact.Factures.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim daR As New FacturationDataSetTableAdapters.ClientTableAdapter
        daR.FillBy(nomfact.Client, nomfact.Factures.Rows(0).Item(3))


        Me.facturerap.DataTable2.Clear()
        Me.facturerap.DataTable2.AddDataTable2Row(TextBox1.Text, nomfact.Factures.Rows(0).Item(1), nomfact.Factures.Rows(0).Item(2), nomfact.Factures.Rows(0).Item(3), nomfact.Factures.Rows(0).Item(4), nomfact.Factures.Rows(0).Item(5), nomfact.Factures.Rows(0).Item(8), nomfact.Factures.Rows(0).Item(7), nomfact.Factures.Rows(0).Item(8), nomfact.Client.Rows(0).Item(0), nomfact.Factures.Rows(0).Item(10), My.Settings.Activite)

        Me.facturerap.DataTable5.Clear()
        ' Unlike the click path, client cells go in as read, DBNull included, though in the same
        ' column order.
        Me.facturerap.DataTable5.AddDataTable5Row(nomfact.Client.Rows(0).Item(7), nomfact.Client.Rows(0).Item(0), nomfact.Client.Rows(0).Item(1), nomfact.Client.Rows(0).Item(2), nomfact.Client.Rows(0).Item(6), nomfact.Client.Rows(0).Item(4), nomfact.Client.Rows(0).Item(5), nomfact.Client.Rows(0).Item("nart"))

        Dim daNFF As New FacturationDataSetTableAdapters.DFacturesTableAdapter
        Me.facturerap.DataTable3.Clear()
        nomfact.DFactures.Clear()
        ' The lines are fetched by the typed text, which has just matched a header.
        daNFF.FillBy(nomfact.DFactures, TextBox1.Text)


        For i = 0 To nomfact.DFactures.Rows.Count - 1
            Me.facturerap.DataTable3.AddDataTable3Row((i + 1).ToString, nomfact.DFactures.Rows(i).Item(1), nomfact.DFactures.Rows(i).Item(2), nomfact.DFactures.Rows(i).Item(3), nomfact.DFactures.Rows(i).Item(4), nomfact.DFactures.Rows(i).Item(5))
        Next

        Me.facturerap.DataTable1.Clear()
        Me.facturerap.DataTable1.AddDataTable1Row(username, My.Settings.Addresse.ToString, My.Settings.NIS.ToString, My.Settings.MF.ToString, My.Settings.AI.ToString, My.Settings.RIB.ToString, My.Settings.rs.ToString, My.Settings.Tel.ToString, My.Settings.RC.ToString, My.Settings.logo, My.Settings.Lacation.ToString)

        Me.facturerap.DataTable6.Clear()
        Me.facturerap.DataTable6.AddDataTable6Row("TOTAL HT :", FormatNumber(nomfact.Factures.Rows(0).Item(2)))
        Me.facturerap.DataTable6.AddDataTable6Row("TVA :", FormatNumber(nomfact.Factures.Rows(0).Item(4)))
        Me.facturerap.DataTable6.AddDataTable6Row("TIMBRE :", FormatNumber(nomfact.Factures.Rows(0).Item(5)))
        Me.facturerap.DataTable6.AddDataTable6Row("MONTANT TTC :", FormatNumber(nomfact.Factures.Rows(0).Item(2) + nomfact.Factures.Rows(0).Item(4) + nomfact.Factures.Rows(0).Item(5)))

        Me.facturerap.DataTable7.Clear()
        Me.facturerap.DataTable7.AddDataTable7Row(toLeter.NbEnLettres(CStr(nomfact.Factures.Rows(0).Item(2) + nomfact.Factures.Rows(0).Item(4) + nomfact.Factures.Rows(0).Item(5)), My.Settings.currency, My.Settings.curencyc, 2))

        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Filters the list by the client chosen in Cb_client. Index -1, set at load or when the
    ''' selection is cleared, leaves the tree unchanged.
    ''' </summary>
    Private Sub Cb_client_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cb_client.SelectedIndexChanged
        If Cb_client.SelectedIndex <> -1 Then
            Dim DTF As New FacturationDataSet
            Dim daF As New FacturationDataSetTableAdapters.FacturesTableAdapter
            DTF.Factures.Clear()
            ' SelectedValue, not the displayed text, is passed to FillBy2.
            daF.FillBy2(DTF.Factures, Cb_client.SelectedValue)
            TreeView1.Nodes.Clear()
            Dim nomclntn As String = Nothing
            For i = 0 To DTF.Factures.Rows.Count - 1
                Dim dac As New FacturationDataSetTableAdapters.ClientTableAdapter
                dac.FillBy(DTF.Client, DTF.Factures.Rows(i).Item(3))
                nomclntn = (DTF.Factures.Rows(i).Item(0) & " -- " & DTF.Factures.Rows(i).Item(1) & " -- " & FormatNumber(Double.Parse(DTF.Factures.Rows(i).Item(2)) + Double.Parse(DTF.Factures.Rows(i).Item(4)) + Double.Parse(DTF.Factures.Rows(i).Item(5))).ToString & " -- " & DTF.Client.Rows(0).Item(0)).ToString

                TreeView1.Nodes.Add(nomclntn, nomclntn)
            Next
        End If

    End Sub

    Private Sub SupprimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupprimerToolStripMenuItem.Click
        Dim r, sd As String
        Dim y As TreeNode
        r = Nothing
        ' Nothing is deleted when no node is selected, as after the list is rebuilt.
        y = TreeView1.SelectedNode
        If y Is Nothing Then Exit Sub
        ' Takes the text before the first " -- " and trims it, the same number the click handler
        ' reads.
        r = Trim(Split(y.Text, " -- ")(0))
        ' Asks with OK and Cancel buttons, and any answer other than OK keeps the invoice.
        sd = MsgBox("voulez vous supprimé la facture N° : " & r, vbQuestion Or vbOKCancel, "suppression")
        ' The result is held as a string and compared with MsgBoxResult.Ok.
        If sd = MsgBoxResult.Ok Then
            Dim fa As New FacturationDataSetTableAdapters.FacturesTableAdapter
            Dim dfa As New FacturationDataSetTableAdapters.DFacturesTableAdapter
            ' The header row is deleted first, then the lines with the same trimmed key.
            fa.DeleteQuery(r)
            dfa.DeleteQuery(r)
            MsgBox("la facture N°  " & r & " est supprimé avec succés", vbInformation, "confirmation")
            ' The viewer is cleared because it may still be showing the deleted invoice.
            ReportViewer1.Clear()
            ' Removes the selected node instead of reloading the list.
            TreeView1.Nodes.Remove(y)
        End If

    End Sub
End Class
