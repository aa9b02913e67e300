''' <summary>
''' Lists quote headers of type "Devis" in a tree, filters them by date range or client, and shows a
''' Crystal report for one quote number. On load, the form fills the client combo, lists every
''' header and loads TextBox1's autocomplete from the first header column. The three buttons repeat
''' one pattern: reload the headers, optionally filter them, look up each row's client, add a node
''' "col0 -- col1 -- amount -- client", and add column 4 to the total shown in Lb_toto. Clicking a
''' node copies its leading field into TextBox1, whose TextChanged handler builds the report.
''' </summary>
Public Class RechercherDevi

    ''' <summary>
    ''' Used only when building the report, to spell out the quote total in words for the "ml"
    ''' parameter.
    ''' </summary>
    Dim toLeter As New NBToLetter
    ''' <summary>
    ''' Returns one entry per "Devis" header row, taken from column 0 as a string; if there are no
    ''' rows, the collection is empty.
    ''' </summary>
    Private Function autoComleteNFacture() As AutoCompleteStringCollection
        Dim bais As New DataSetDEvis
        bais.HDevis.Clear()
        Dim ls As New AutoCompleteStringCollection
        Dim VLHDevisTableAdapter As New DataSetDEvisTableAdapters.HDevisTableAdapter
        VLHDevisTableAdapter.FillBy1(bais.HDevis, "Devis")
        For i = 0 To bais.HDevis.Rows.Count - 1
            ls.Add(Convert.ToString(bais.HDevis.Rows(i)(0)))
        Next
        Return ls
    End Function
    Dim indtv As Integer = 0
    ''' <summary>
    ''' Shows every quote header with no filter.
    ''' </summary>
    Private Sub Bt_Tous_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Tous.Click
        Dim baisD As New DataSetDEvis, hfdfd As Double
        Dim VLHDevisTableAdapter As New DataSetDEvisTableAdapters.HDevisTableAdapter
        baisD.HDevis.Clear()
        VLHDevisTableAdapter.FillBy1(baisD.HDevis, "Devis")
        TreeView1.Nodes.Clear()
        Dim hfd As String = Nothing, hdf As Double = 0
        For i As Integer = 0 To baisD.HDevis.Rows.Count - 1
            Dim dddd As New DataSetDEvisTableAdapters.ClientTableAdapter
            ' Refills baisD.Client with the client whose key is in column 2 of this row, and
            ' Rows(0) on the next line then reads it, so each header needs a matching client row.
            dddd.FillBy(baisD.Client, baisD.HDevis.Rows(i)(2))
            ' The same string is used as the node key and its text; FormatNumber uses its default
            ' of two decimals, so 1500 shows as 1,500.00 under en-US settings.
            hfd = (baisD.HDevis.Rows(i)(0) & " -- " & baisD.HDevis.Rows(i)(1) & " -- " & FormatNumber(baisD.HDevis.Rows(i)(4)).ToString & " -- " & baisD.Client.Rows(0)(0)).ToString
            ' Column 4 is converted to Double as it is added, so the label totals only the rows
            ' that were listed.
            hdf += baisD.HDevis.Rows(i)(4)
            TreeView1.Nodes.Add(hfd, hfd)
        Next
        Lb_toto.Text = FormatNumber(hdf)
    End Sub

    Private Sub Bt_Rech_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Rech.Click
        TreeView1.Nodes.Clear()
        Dim baisD As New DataSetDEvis, hfdfd As Double
        Dim VLHDevisTableAdapter As New DataSetDEvisTableAdapters.HDevisTableAdapter
        baisD.HDevis.Clear()
        VLHDevisTableAdapter.FillBy1(baisD.HDevis, "Devis")
        TreeView1.Nodes.Clear()
        Dim hfd As String = Nothing, hdf As Double = 0
        For i As Integer = 0 To baisD.HDevis.Rows.Count - 1
            Dim hgjh As Date = CDate(baisD.HDevis.Rows(i)("DateD"))
            ' Both bounds are inclusive and compare dates only, so times are ignored: with an end
            ' of 31 March, a row dated 31 March 17:00 is kept. If DTP_D is later than DTP_Fin, no
            ' row matches and the total is 0.
            If hgjh.Date <= DTP_Fin.Value.Date And CDate(baisD.HDevis.Rows(i)("DateD")).Date >= DTP_D.Value.Date Then
                Dim dddd As New DataSetDEvisTableAdapters.ClientTableAdapter
                dddd.FillBy(baisD.Client, baisD.HDevis.Rows(i)(2))
                hfd = (baisD.HDevis.Rows(i)(0) & " -- " & baisD.HDevis.Rows(i)(1) & " -- " & FormatNumber(baisD.HDevis.Rows(i)(4)).ToString & " -- " & baisD.Client.Rows(0)(0)).ToString
                hdf += baisD.HDevis.Rows(i)(4)
                TreeView1.Nodes.Add(hfd, hfd)
            End If
        Next
        Lb_toto.Text = FormatNumber(hdf)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        TreeView1.Nodes.Clear()
        Dim baisD As New DataSetDEvis, hfdfd As Double
        Dim VLHDevisTableAdapter As New DataSetDEvisTableAdapters.HDevisTableAdapter
        baisD.HDevis.Clear()
        VLHDevisTableAdapter.FillBy1(baisD.HDevis, "Devis")
        TreeView1.Nodes.Clear()
        Dim hfd As String = Nothing, hdf As Double = 0
        For i As Integer = 0 To baisD.HDevis.Rows.Count - 1
            ' Keeps only rows whose client key in column 2 equals the combo's SelectedValue.
            If baisD.HDevis.Rows(i)(2) = Cb_client.SelectedValue Then
                Dim dddd As New DataSetDEvisTableAdapters.ClientTableAdapter
                dddd.FillBy(baisD.Client, baisD.HDevis.Rows(i)(2))
                hfd = (baisD.HDevis.Rows(i)(0) & " -- " & baisD.HDevis.Rows(i)(1) & " -- " & FormatNumber(baisD.HDevis.Rows(i)(4)).ToString & " -- " & baisD.Client.Rows(0)(0)).ToString
                hdf += baisD.HDevis.Rows(i)(4)
                TreeView1.Nodes.Add(hfd, hfd)
            End If
        Next
        Lb_toto.Text = FormatNumber(hdf)
    End Sub
    Private Sub RechercherDevi_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'remplire cb
        Dim TheDataSet As New DataSetDEvis
        Dim ClientTableAdapter As New DataSetDEvisTableAdapters.ClientTableAdapter
        TheDataSet.Client.Clear()
        ClientTableAdapter.Fill(TheDataSet.Client)
        Cb_client.DataSource = TheDataSet.Client
        ' Leaves the combo with no client chosen after binding.
        Cb_client.SelectedIndex = -1
        '-----
        Dim baisD As New DataSetDEvis, hfdfd As Double
        Dim VLHDevisTableAdapter As New DataSetDEvisTableAdapters.HDevisTableAdapter
        baisD.HDevis.Clear()
        VLHDevisTableAdapter.FillBy1(baisD.HDevis, "Devis")
        TreeView1.Nodes.Clear()
        Dim hfd As String = Nothing, hdf As Double = 0
        For i As Integer = 0 To baisD.HDevis.Rows.Count - 1
            Dim dddd As New DataSetDEvisTableAdapters.ClientTableAdapter
            dddd.FillBy(baisD.Client, baisD.HDevis.Rows(i)(2))
            hfd = (baisD.HDevis.Rows(i)(0) & " -- " & baisD.HDevis.Rows(i)(1) & " -- " & FormatNumber(baisD.HDevis.Rows(i)(4)).ToString & " -- " & baisD.Client.Rows(0)(0)).ToString
            hdf += baisD.HDevis.Rows(i)(4)
            TreeView1.Nodes.Add(hfd, hfd)
        Next
        ' The suggestion list is taken once at load, so quotes added later do not appear until the
        ' form is opened again.
        TextBox1.AutoCompleteCustomSource = autoComleteNFacture()
        TextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        TextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Lb_toto.Text = FormatNumber(hdf)
    End Sub


    ''' <summary>
    ''' Runs on every keystroke. The report is only built once a header row matches the typed
    ''' number. Any exception, such as a quote with no client row, clears the viewer and is
    ''' shown in a message.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            Dim baisD As New DataSetDEvis
            Dim VLHDevisTableAdapter As New DataSetDEvisTableAdapters.HDevisTableAdapter
            Dim VLDDevisTableAdapter As New DataSetDEvisTableAdapters.DDevisTableAdapter
            baisD.HDevis.Clear()
            ' Because this runs on each keystroke, a partial number usually returns no header, and
            ' the report already shown stays in the viewer.
            VLHDevisTableAdapter.FillBy(baisD.HDevis, TextBox1.Text, "Devis")
            If baisD.HDevis.Rows.Count <> 0 Then
                baisD.DDevis.Clear()
                VLDDevisTableAdapter.FillBy(baisD.DDevis, TextBox1.Text, "Devis")
                Dim baisDD As New DataSetDEvis
                Dim VLDDevisTableAdapterp As New DataSetDEvisTableAdapters.DDevisTableAdapter, VLHDevisTableAdapterp As New DataSetDEvisTableAdapters.HDevisTableAdapter

                For i As Integer = 0 To baisD.DDevis.Rows.Count - 1
                    ' AddDataTable2Row is positional, so detail columns 1, 3, 2, 5 and 7 must stay
                    ' in the order the report table expects; the final field is always 0.
                    baisDD.DataTable2.AddDataTable2Row(baisD.DDevis.Rows(i)(1), baisD.DDevis.Rows(i)(3), baisD.DDevis.Rows(i)(2), baisD.DDevis.Rows(i)(5), baisD.DDevis.Rows(i)(7), 0)
                Next
                Dim ClientTableAdapter As New DataSetDEvisTableAdapters.ClientTableAdapter
                ' The client is taken from the first matching header's column 2.
                ClientTableAdapter.FillBy(baisDD.Client, baisD.HDevis.Rows(0)(2))
                ' Builds the single report header row: the typed number, the quote date without
                ' its time, the client name, header columns 4 and 3, an empty field, the company
                ' name setting, and the address and phone joined by a space.
                baisDD.DataTable1.AddDataTable1Row(TextBox1.Text, CDate(baisD.HDevis.Rows(0)(1)).Date, baisDD.Client.Rows(0)(0), baisD.HDevis.Rows(0)(4), baisD.HDevis.Rows(0)(3), "", My.Settings.rs, My.Settings.Addresse & " " & My.Settings.Tel)
                Dim cr As New CrystalReportDevis
                cr.SetDataSource(baisDD)
                ReplaceReport(CrystalReportViewer1, cr)
                ' Formats the total with two decimals and no digit grouping, so 1500 becomes
                ' 1500.00 (decimal separator per culture), then spells it out using the two
                ' currency settings.
                cr.SetParameterValue("ml", toLeter.NbEnLettres(FormatNumber(baisD.HDevis.Rows(0)(4), 2, , , TriState.False), My.Settings.currency, My.Settings.curencyc, 2))
                cr.SetParameterValue("telc", "")
                cr.SetParameterValue("mtel", My.Settings.Tel)
                cr.SetParameterValue("act", My.Settings.Activite)
                cr.SetParameterValue("ad", My.Settings.Addresse)
                CrystalReportViewer1.Zoom(75)
            End If
        Catch ex As Exception
            ' Clears the viewer so no partly built report stays on screen.
            CrystalReportViewer1.ReportSource = Nothing
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TreeView1_NodeMouseClick(sender As Object, e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        ' Splitting on "--" and taking the first field gives the quote number part of the node
        ' text, which triggers the report through TextChanged.
        TextBox1.Text = Split(e.Node.Text, "--")(0)
    End Sub
End Class
