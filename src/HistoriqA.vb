''' <summary>
''' Shows stored invoices as a flat list in TreeView1 and renders the chosen one in ReportViewer1.
''' Four routines rebuild the list with the same loop: Load and Bt_Tous list every invoice, Bt_Rech
''' filters by a date range and Cb_client by client. Each node's text begins with the invoice number
''' followed by " -- ". Clicking a node, or typing a number into TextBox1, fills the form's
''' facturerap tables and then refreshes the report. The click also records the node in indtv, which
''' the delete menu reads, so a node must be clicked before it can be deleted.
''' </summary>
Public Class HistoriqA
    Dim toLeter As New NumberToWords()
    ''' <summary>
    ''' The node last clicked in TreeView1; the delete menu acts on this node while it is still in
    ''' the list. Nothing until a click.
    ''' </summary>
    Dim indtv As TreeNode = Nothing
    ''' <summary>
    ''' Reads every invoice and collects column 0 of each row as a string, in table order, for
    ''' TextBox1's suggestions; a DBNull value becomes an empty string through Convert.ToString. The
    ''' collection is built once at Load, so invoices added or deleted later do not change it until
    ''' the form loads again; a deleted number still suggested then matches nothing when typed.
    ''' </summary>
    Private Function autoComleteNFacture() As AutoCompleteStringCollection ' remplir la recherche automatique par les numeros des factures


        Dim dv As New FacturationDataSet
        Dim FacturesTableAdapter As New FacturationDataSetTableAdapters.FacturesTableAdapter
        FacturesTableAdapter.Fill(dv.Factures)
        Dim autoCompleteNumeroFacture As AutoCompleteStringCollection
        autoCompleteNumeroFacture = New AutoCompleteStringCollection
        Dim i As Integer
        For i = 0 To dv.Factures.Rows.Count - 1
            autoCompleteNumeroFacture.Add(Convert.ToString(dv.Factures.Rows(i).Item(0)))
        Next
        Return autoCompleteNumeroFacture
    End Function
    Private Sub Historiue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the logo and client tables held by the form's own datasets, which are separate
        ' from the local dataset tv used below to build the list.
        Me.LogoTableAdapter.Fill(Me.facturerap.logo)
        Me.ClientTableAdapter.Fill(Me.FacturationDataSet.Client)

        Dim tv As New FacturationDataSet
        Dim FacturesTableAdapter As New FacturationDataSetTableAdapters.FacturesTableAdapter
        tv.Factures.Clear()
        FacturesTableAdapter.Fill(tv.Factures)
        ' Clearing first makes every rebuild replace the list rather than append to it.
        Me.TreeView1.Nodes.Clear()
        Dim key As String = Nothing
        ' For each invoice, the client referenced by column 3 is looked up, and the first returned
        ' row supplies the name at the end of the node text, so the loop expects every invoice to
        ' have a matching client.
        For i = 0 To tv.Factures.Rows.Count - 1
            Dim ClientTableAdapter As New FacturationDataSetTableAdapters.ClientTableAdapter
            ClientTableAdapter.FillBy(tv.Client, tv.Factures.Rows(i).Item(3))
            ' Node text is column 0, column 1, the total of columns 2, 4 and 5, and the client
            ' name, joined by " -- ". For example, number F7 with 1000, 190 and 10 gives a total
            ' of 1200, shown by FormatNumber in the regional format, such as 1,200.00. The click
            ' and delete handlers take the number back as the text before the first separator.
            key = tv.Factures.Rows(i).Item(0) & " -- " & tv.Factures.Rows(i).Item(1) & " -- " & FormatNumber(Double.Parse(tv.Factures.Rows(i).Item(2)) + Double.Parse(tv.Factures.Rows(i).Item(4)) + Double.Parse(tv.Factures.Rows(i).Item(5))).ToString & " -- " & tv.Client.Rows(0).Item(0).ToString
            ' The same string serves as the node key and its text; TreeNodeCollection accepts
            ' repeated keys, so two identical lines would both appear.
            Me.TreeView1.Nodes.Add(key, key)
        Next

        Me.TextBox1.AutoCompleteCustomSource = autoComleteNFacture()
        Me.TextBox1.AutoCompleteMode = AutoCompleteMode.Suggest  ' SOURCE DE RECHERCHE AUTOMATIQUE
        Me.TextBox1.AutoCompleteSource = AutoCompleteSource.CustomSource


        ' No client is preselected, and the selection handler returns at index -1, so the full
        ' list just built stays in place.
        Me.Cb_client.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Same list building as Load, used to drop a date or client filter and show every invoice
    ''' again; Cb_client keeps whatever selection it had.
    ''' </summary>
    Private Sub Bt_Tous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Tous.Click
        Dim tv As New FacturationDataSet
        Dim FacturesTableAdapter As New FacturationDataSetTableAdapters.FacturesTableAdapter
        tv.Factures.Clear()
        FacturesTableAdapter.Fill(tv.Factures)
        Me.TreeView1.Nodes.Clear()
        Dim key As String = Nothing
        For i = 0 To tv.Factures.Rows.Count - 1
            Dim ClientTableAdapter As New FacturationDataSetTableAdapters.ClientTableAdapter
            ClientTableAdapter.FillBy(tv.Client, tv.Factures.Rows(i).Item(3))
            key = tv.Factures.Rows(i).Item(0) & " -- " & tv.Factures.Rows(i).Item(1) & " -- " & FormatNumber(Double.Parse(tv.Factures.Rows(i).Item(2)) + Double.Parse(tv.Factures.Rows(i).Item(4)) + Double.Parse(tv.Factures.Rows(i).Item(5))).ToString & " -- " & tv.Client.Rows(0).Item(0).ToString

            Me.TreeView1.Nodes.Add(key, key)
        Next


    End Sub
    Private Sub TreeView1_NodeMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        ' NodeMouseClick also fires for the right button. Opening the context menu on a node
        ' therefore first stores it here and loads its copy, and the delete menu relies on that.
        indtv = e.Node
        Dim dv, fc As FacturationDataSet
        Dim DFacturesTableAdapter As New FacturationDataSetTableAdapters.DFacturesTableAdapter
        dv = New FacturationDataSet
        dv.DFactures.Clear()
        DFacturesTableAdapter.Fill(dv.DFactures)
        dv.Client.Clear()
        Dim Clienttableadapter As New FacturationDataSetTableAdapters.ClientTableAdapter
        Clienttableadapter.Fill(dv.Client)
        Dim FacturesTableAdapter As New FacturationDataSetTableAdapters.FacturesTableAdapter
        dv.Factures.Clear()
        FacturesTableAdapter.Fill(dv.Factures)
        Dim ra As New facturerap
        Dim LogoTableAdapter As New facturerapTableAdapters.logoTableAdapter
        ra.logo.Clear()
        LogoTableAdapter.Fill(ra.logo)

        Dim FacturesTableAdapter1 As New facturerapTableAdapters.FacturesTableAdapter
        ra.Factures.Clear()
        FacturesTableAdapter1.Fill(ra.Factures)

        Dim DFacturesTableAdapter1 As New facturerapTableAdapters.DFacturesTableAdapter
        ra.DFactures.Clear()
        DFacturesTableAdapter1.Fill(ra.DFactures)

        ' Reloads the form's logo table and copies column 0 of its first row into DataTable4; when
        ' the logo table has no row, DataTable4 stays empty after the Clear.
        Me.facturerap.logo.Clear()
        Me.LogoTableAdapter.Fill(Me.facturerap.logo)

        Me.facturerap.DataTable4.Clear()
        If Me.facturerap.logo.Rows.Count <> 0 Then
            Me.facturerap.DataTable4.AddDataTable4Row(Me.facturerap.logo.Rows(0).Item(0))

        End If

        fc = New FacturationDataSet
        Dim FacturesTableAdapter_ As New FacturationDataSetTableAdapters.FacturesTableAdapter
        fc.Factures.Clear()
        ' Fetches the invoice by the number parsed from the node text, the part before the first "
        ' -- ", not trimmed here; row 0 is then taken as that invoice, so the query must return
        ' it.
        FacturesTableAdapter_.FillBy(fc.Factures, Split(e.Node.Text, " -- ")(0))

        Dim clnt As New FacturationDataSetTableAdapters.ClientTableAdapter
        fc.Client.Clear()
        ' The client is looked up by the invoice's column 3, the same key the list loop uses.
        clnt.FillBy(fc.Client, fc.Factures.Rows(0).Item(3))


        Me.facturerap.DataTable2.Clear()
        ' The report header row takes the invoice number from the node text and the other fields
        ' from invoice columns 1, 2, 3, 4, 5, 8, 7, 8 and 10 in that order, plus the client name
        ' and the activity setting.
        Me.facturerap.DataTable2.AddDataTable2Row(Split(e.Node.Text, " -- ")(0).ToString, fc.Factures.Rows(0).Item(1), fc.Factures.Rows(0).Item(2), fc.Factures.Rows(0).Item(3), fc.Factures.Rows(0).Item(4), fc.Factures.Rows(0).Item(5), fc.Factures.Rows(0).Item(8), fc.Factures.Rows(0).Item(7), fc.Factures.Rows(0).Item(8), fc.Client.Rows(0).Item(0), fc.Factures.Rows(0).Item(10), My.Settings.Activite)
        Dim N_client, Numero_Identifiant_Fiscal, Adress, TelClient, Nrc, Numero_article As String
        N_client = Nothing
        Numero_Identifiant_Fiscal = Nothing
        Adress = Nothing
        TelClient = Nothing

        Nrc = Nothing
        Dim ART As String = Nothing
        Numero_article = Nothing
        ' Each client field that is DBNull in the database is turned into Nothing before it
        ' reaches the typed row.
        If Not IsDBNull(fc.Client.Rows(0).Item(0)) Then
            N_client = fc.Client.Rows(0).Item(0)
        Else
            N_client = Nothing
        End If
        If Not IsDBNull(fc.Client.Rows(0).Item(1)) Then
            Numero_Identifiant_Fiscal = fc.Client.Rows(0).Item(1)
        Else
            Numero_Identifiant_Fiscal = Nothing
        End If
        If Not IsDBNull(fc.Client.Rows(0).Item(2)) Then
            TelClient = fc.Client.Rows(0).Item(2)
        Else
            TelClient = Nothing
        End If
        If Not IsDBNull(fc.Client.Rows(0).Item(6)) Then
            Nrc = fc.Client.Rows(0).Item(6)
        Else
            Nrc = Nothing
        End If
        If Not IsDBNull(fc.Client.Rows(0).Item(4)) Then
            Adress = fc.Client.Rows(0).Item(4)
        Else
            Adress = Nothing
        End If
        If Not IsDBNull(fc.Client.Rows(0).Item(5)) Then
            Numero_article = fc.Client.Rows(0).Item(5)
        Else
            Numero_article = Nothing
        End If
        ' This field is read by column name, while the others are read by position.
        If Not IsDBNull(fc.Client.Rows(0).Item("nart")) Then
            ART = fc.Client.Rows(0).Item("nart")

        Else
            ART = Nothing
        End If


        Me.facturerap.DataTable5.Clear()
        ' Client block: column 7, passed through unchanged, then columns 0, 1, 2, 6, 4, 5 and
        ' "nart", in the order AddDataTable5Row expects.
        Me.facturerap.DataTable5.AddDataTable5Row(fc.Client.Rows(0).Item(7), N_client, Numero_Identifiant_Fiscal, TelClient, Nrc, Adress, Numero_article, ART)
        Dim DFacturesTableAdapter_ As New FacturationDataSetTableAdapters.DFacturesTableAdapter
        Me.facturerap.DataTable3.Clear()
        fc.DFactures.Clear()
        ' Invoice lines are fetched by the same number, and j + 1 numbers them from 1, so three
        ' lines get 1, 2 and 3 in the order the query returns them.
        DFacturesTableAdapter_.FillBy(fc.DFactures, Split(e.Node.Text, " -- ")(0))
        For j = 0 To fc.DFactures.Rows.Count - 1

            Me.facturerap.DataTable3.AddDataTable3Row(j + 1, fc.DFactures.Rows(j).Item(1), fc.DFactures.Rows(j).Item(2), fc.DFactures.Rows(j).Item(3), fc.DFactures.Rows(j).Item(4), fc.DFactures.Rows(j).Item(5))
        Next

        Me.facturerap.DataTable1.Clear()
        ' Seller header built from username and company values in My.Settings; it does not depend
        ' on the invoice and is rebuilt on each click.
        Me.facturerap.DataTable1.AddDataTable1Row(username, My.Settings.Addresse.ToString, My.Settings.NIS.ToString, My.Settings.MF.ToString, My.Settings.AI.ToString, My.Settings.RIB.ToString, My.Settings.rs.ToString, My.Settings.Tel.ToString, My.Settings.RC.ToString, My.Settings.logo, My.Settings.Lacation.ToString)

        Me.facturerap.DataTable6.Clear()
        ' Four summary rows: columns 2, 4 and 5 each formatted, then their sum. With 1000, 190 and
        ' 10 the last row reads 1,200.00 in the regional format, the same total the list node
        ' shows.
        Me.facturerap.DataTable6.AddDataTable6Row("المجموع خارج الرسوم", FormatNumber(fc.Factures.Rows(0).Item(2)))
        Me.facturerap.DataTable6.AddDataTable6Row("الرسم ق م", FormatNumber(fc.Factures.Rows(0).Item(4)))
        Me.facturerap.DataTable6.AddDataTable6Row("ضريبةالطابع", FormatNumber(fc.Factures.Rows(0).Item(5)))
        Me.facturerap.DataTable6.AddDataTable6Row("المجموع بكل الرسوم", FormatNumber(fc.Factures.Rows(0).Item(2) + fc.Factures.Rows(0).Item(4) + fc.Factures.Rows(0).Item(5)))

        Me.facturerap.DataTable7.Clear()
        ' The currency setting chooses which converter spells out the total. DataTable7 was
        ' cleared above, so a currency other than the four matched leaves the amount in words
        ' empty.
        If My.Settings.currency = "دينار" Then
            Dim nbl As New NumberToWords
            Me.facturerap.DataTable7.AddDataTable7Row(nbl.getWords(fc.Factures.Rows(0).Item(2) + fc.Factures.Rows(0).Item(4) + fc.Factures.Rows(0).Item(5)))
        ElseIf My.Settings.currency = "جنيه" Then
            Dim nbl As New nbtolaterDj
            Me.facturerap.DataTable7.AddDataTable7Row(nbl.getWords(fc.Factures.Rows(0).Item(2) + fc.Factures.Rows(0).Item(4) + fc.Factures.Rows(0).Item(5)))
        ElseIf My.Settings.currency = "درهم" Then
            Dim nbl As New nbtolaterder
            Me.facturerap.DataTable7.AddDataTable7Row(nbl.getWords(fc.Factures.Rows(0).Item(2) + fc.Factures.Rows(0).Item(4) + fc.Factures.Rows(0).Item(5)))
        ElseIf My.Settings.currency = "ريـال" Then
            Dim nbl As New nbtolaterRial
            Me.facturerap.DataTable7.AddDataTable7Row(nbl.getWords(fc.Factures.Rows(0).Item(2) + fc.Factures.Rows(0).Item(4) + fc.Factures.Rows(0).Item(5)))
        End If
        ' Refresh comes after every table is filled, so the viewer reads the complete set for this
        ' invoice.
        Me.ReportViewer1.RefreshReport()


    End Sub





    Private Sub Bt_Rech_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Rech.Click
        Dim tv As New FacturationDataSet
        Dim FacturesTableAdapter As New FacturationDataSetTableAdapters.FacturesTableAdapter
        tv.Factures.Clear()
        ' The upper bound passed is midnight of the day after DTP_Fin. An end date of the 3rd
        ' therefore sends the start of the 4th, so invoices timed later on the 3rd fall inside
        ' when the query compares below that bound.
        FacturesTableAdapter.FillBy1(tv.Factures, DTP_D.Value.Date, DTP_Fin.Value.Date.AddDays(1))
        ' Rebuilding the list means a node saved in indtv from the previous list is no longer
        ' found by the delete menu.
        Me.TreeView1.Nodes.Clear()
        Dim key As String = Nothing
        For i = 0 To tv.Factures.Rows.Count - 1

            Dim ClientTableAdapter As New FacturationDataSetTableAdapters.ClientTableAdapter
            ClientTableAdapter.FillBy(tv.Client, tv.Factures.Rows(i).Item(3))
            key = tv.Factures.Rows(i).Item(0) & " -- " & tv.Factures.Rows(i).Item(1) & " -- " & FormatNumber(Double.Parse(tv.Factures.Rows(i).Item(2)) + Double.Parse(tv.Factures.Rows(i).Item(4)) + Double.Parse(tv.Factures.Rows(i).Item(5))).ToString & " -- " & tv.Client.Rows(0).Item(0).ToString
            Me.TreeView1.Nodes.Add(key, key)
        Next
    End Sub

    ''' <summary>
    ''' Runs on every change of the text, so each keystroke reloads the tables; partial numbers that
    ''' match no invoice stop at the check below.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim tv As New FacturationDataSet ' ------------- recherche l'information dans la base de donne------

        Dim DFacturesTableAdapter As New FacturationDataSetTableAdapters.DFacturesTableAdapter
        tv.DFactures.Clear()
        DFacturesTableAdapter.Fill(tv.DFactures)
        tv.Client.Clear()
        Dim Clienttableadapter As New FacturationDataSetTableAdapters.ClientTableAdapter
        Clienttableadapter.Fill(tv.Client)

        Dim FacturesTableAdapter As New FacturationDataSetTableAdapters.FacturesTableAdapter
        tv.Factures.Clear()
        FacturesTableAdapter.Fill(tv.Factures)
        Dim ra As New facturerap
        Dim LogoTableAdapter As New facturerapTableAdapters.logoTableAdapter
        ra.logo.Clear()
        LogoTableAdapter.Fill(ra.logo)

        Dim FacturesTableAdapter1 As New facturerapTableAdapters.FacturesTableAdapter
        ra.Factures.Clear()
        FacturesTableAdapter1.Fill(ra.Factures)

        Dim DFacturesTableAdapter1 As New facturerapTableAdapters.DFacturesTableAdapter
        ra.DFactures.Clear()
        DFacturesTableAdapter1.Fill(ra.DFactures)


        Me.facturerap.logo.Clear()
        Me.LogoTableAdapter.Fill(Me.facturerap.logo)

        Me.facturerap.DataTable4.Clear()
        If Me.facturerap.logo.Rows.Count <> 0 Then
            Me.facturerap.DataTable4.AddDataTable4Row(Me.facturerap.logo.Rows(0).Item(0))


        End If
        Dim dt As New FacturationDataSet
        Dim FacturesTableAdapter01 As New FacturationDataSetTableAdapters.FacturesTableAdapter
        dt.Factures.Clear()
        ' Looks up the invoice whose number equals the whole typed text.
        FacturesTableAdapter01.FillBy(dt.Factures, TextBox1.Text)
        ' When nothing matches, the handler returns before touching any report table except
        ' DataTable4, so the viewer keeps the previously loaded invoice and is not refreshed.
        If dt.Factures.Rows.Count = 0 Then Exit Sub
        Dim ClientTableAdapter01 As New FacturationDataSetTableAdapters.ClientTableAdapter
        ClientTableAdapter01.FillBy(dt.Client, dt.Factures.Rows(0).Item(3))
        Me.facturerap.DataTable2.Clear()
        Me.facturerap.DataTable5.Clear()
        ' Same header row as the click handler, with the typed text used as the invoice number.
        Me.facturerap.DataTable2.AddDataTable2Row(TextBox1.Text, dt.Factures.Rows(0).Item(1), dt.Factures.Rows(0).Item(2), dt.Factures.Rows(0).Item(3), dt.Factures.Rows(0).Item(4), dt.Factures.Rows(0).Item(5), dt.Factures.Rows(0).Item(8), dt.Factures.Rows(0).Item(7), dt.Factures.Rows(0).Item(8), dt.Client.Rows(0).Item(0), dt.Factures.Rows(0).Item(10), My.Settings.Activite)
        ' Client fields go in the same order as the click handler, but straight from the row,
        ' without converting DBNull to Nothing.
        Me.facturerap.DataTable5.AddDataTable5Row(dt.Client.Rows(0).Item(7), dt.Client.Rows(0).Item(0), dt.Client.Rows(0).Item(1), dt.Client.Rows(0).Item(2), dt.Client.Rows(0).Item(6), dt.Client.Rows(0).Item(4), dt.Client.Rows(0).Item(5), dt.Client.Rows(0).Item("nart"))
        Dim DFacturesTableAdapter01 As New FacturationDataSetTableAdapters.DFacturesTableAdapter
        Me.facturerap.DataTable3.Clear()
        dt.DFactures.Clear()
        ' Lines are fetched by the typed number and numbered from 1, as in the click handler.
        DFacturesTableAdapter01.FillBy(dt.DFactures, TextBox1.Text)
        For j = 0 To dt.DFactures.Rows.Count - 1

            Me.facturerap.DataTable3.AddDataTable3Row(j + 1, dt.DFactures.Rows(j).Item(1), dt.DFactures.Rows(j).Item(2), dt.DFactures.Rows(j).Item(3), dt.DFactures.Rows(j).Item(4), dt.DFactures.Rows(j).Item(5))
        Next
        Me.facturerap.DataTable1.Clear()
        Me.facturerap.DataTable1.AddDataTable1Row(username, My.Settings.Addresse.ToString, My.Settings.NIS.ToString, My.Settings.MF.ToString, My.Settings.AI.ToString, My.Settings.RIB.ToString, My.Settings.rs.ToString, My.Settings.Tel.ToString, My.Settings.RC.ToString, My.Settings.logo, My.Settings.Lacation.ToString)
        Me.facturerap.DataTable6.Clear()
        Me.facturerap.DataTable6.AddDataTable6Row("المجموع خارج الرسم", FormatNumber(dt.Factures.Rows(0).Item(2)))
        Me.facturerap.DataTable6.AddDataTable6Row("الرسم ق م", FormatNumber(dt.Factures.Rows(0).Item(4)))
        Me.facturerap.DataTable6.AddDataTable6Row("رسم الطابع", FormatNumber(dt.Factures.Rows(0).Item(5)))
        Me.facturerap.DataTable6.AddDataTable6Row("المجموع بكل الرسوم", FormatNumber(dt.Factures.Rows(0).Item(2) + dt.Factures.Rows(0).Item(4) + dt.Factures.Rows(0).Item(5)))
        ' Same currency choice as the click handler; an unmatched currency leaves the amount in
        ' words blank.
        Me.facturerap.DataTable7.Clear()
        If My.Settings.currency = "دينار" Then
            Dim nbl As New NumberToWords
            Me.facturerap.DataTable7.AddDataTable7Row(nbl.getWords(dt.Factures.Rows(0).Item(2) + dt.Factures.Rows(0).Item(4) + dt.Factures.Rows(0).Item(5)))
        ElseIf My.Settings.currency = "جنيه" Then
            Dim nbl As New nbtolaterDj
            Me.facturerap.DataTable7.AddDataTable7Row(nbl.getWords(dt.Factures.Rows(0).Item(2) + dt.Factures.Rows(0).Item(4) + dt.Factures.Rows(0).Item(5)))
        ElseIf My.Settings.currency = "درهم" Then
            Dim nbl As New nbtolaterder
            Me.facturerap.DataTable7.AddDataTable7Row(nbl.getWords(dt.Factures.Rows(0).Item(2) + dt.Factures.Rows(0).Item(4) + dt.Factures.Rows(0).Item(5)))
        ElseIf My.Settings.currency = "ريـال" Then
            Dim nbl As New nbtolaterRial
            Me.facturerap.DataTable7.AddDataTable7Row(nbl.getWords(dt.Factures.Rows(0).Item(2) + dt.Factures.Rows(0).Item(4) + dt.Factures.Rows(0).Item(5)))
        End If
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Cb_client_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cb_client.SelectedIndexChanged
        ' Index -1 means no client is chosen, as set at the end of Load; returning keeps the
        ' current list instead of querying with no selected value.
        If Cb_client.SelectedIndex = -1 Then Return
        Dim tv As New FacturationDataSet
        Dim FacturesTableAdapter As New FacturationDataSetTableAdapters.FacturesTableAdapter
        tv.Factures.Clear()
        ' Lists only the invoices returned for the selected client's value; the loop below builds
        ' nodes exactly as Load does.
        FacturesTableAdapter.FillBy2(tv.Factures, Cb_client.SelectedValue)
        Me.TreeView1.Nodes.Clear()
        Dim key As String = Nothing
        For i = 0 To tv.Factures.Rows.Count - 1
            Dim ClientTableAdapter As New FacturationDataSetTableAdapters.ClientTableAdapter
            ClientTableAdapter.FillBy(tv.Client, tv.Factures.Rows(i).Item(3))
            key = tv.Factures.Rows(i).Item(0) & " -- " & tv.Factures.Rows(i).Item(1) & " -- " & FormatNumber(Double.Parse(tv.Factures.Rows(i).Item(2)) + Double.Parse(tv.Factures.Rows(i).Item(4)) + Double.Parse(tv.Factures.Rows(i).Item(5))).ToString & " -- " & tv.Client.Rows(0).Item(0).ToString

            Me.TreeView1.Nodes.Add(key, key)
        Next
    End Sub
    Private Sub SupprimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupprimerToolStripMenuItem.Click
        Dim numfc As String = Nothing
        Dim myNode As TreeNode
        ' Uses the node saved by the last click, not the current selection. Once the list has
        ' been rebuilt, that node is gone and nothing is deleted.
        If Not Me.TreeView1.Nodes.Contains(indtv) Then Exit Sub
        myNode = indtv

        ' The number is the text before the first " -- ", with spaces trimmed, as the click
        ' handler reads it.
        numfc = Trim(Split(myNode.Text, " -- ")(0))
        Dim m As String
        m = MsgBox("تريد حدف الفاتورة رقم " & numfc, MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, "حدف")
        ' Cancel leaves the database and the list untouched.
        If m = MsgBoxResult.Ok Then
            Dim FacturesTableAdapter As New FacturationDataSetTableAdapters.FacturesTableAdapter
            Dim DFacturesTableAdapter As New FacturationDataSetTableAdapters.DFacturesTableAdapter
            ' Deletes the invoice row and then its lines, both matched by the same trimmed number.
            FacturesTableAdapter.DeleteQuery(numfc)
            DFacturesTableAdapter.DeleteQuery(numfc)
            MsgBox("الفاتورة رقم " & numfc & " حدفت بنجاح", MsgBoxStyle.Information, "التأكيد")
            ' The viewer is cleared because it may still show the deleted invoice, and the node is
            ' removed so the list matches the database without a reload.
            Me.ReportViewer1.Clear()
            Me.TreeView1.Nodes.Remove(indtv)
        End If

    End Sub
End Class
