''' <summary>
''' Lists "Bon Pour" document headers in a tree with their summed amount, filters that list by date
''' range or client, and prints one document as a report. The load handler, Bt_Tous, Bt_Rech and
''' Button1 each fetch every "Bon Pour" header again with FillBy1 and rebuild TreeView1 and lb_toto
''' from it. Every tree node has the text "column 0 -- column 1 -- formatted column 4 -- client
''' name". Clicking a node puts its first segment into TextBox1, and TextBox1's change handler then
''' loads that header and its lines into a fresh dataset for the report viewer.
''' </summary>
Public Class FormRBonArab
    ''' <summary>
    ''' Suggestions come from the same FillBy1 query as the tree, taking column 0 of each header as
    ''' text, so they are the values the report lookup searches by.
    ''' </summary>
    Private Function autoComleteTb() As AutoCompleteStringCollection
        Dim ds As New DataSetDEvis
        ds.HDevis.Clear()
        Dim gg As New AutoCompleteStringCollection
        Dim a As New DataSetDEvisTableAdapters.HDevisTableAdapter
        a.FillBy1(ds.HDevis, "Bon Pour")
        For i = 0 To ds.HDevis.Rows.Count - 1
            gg.Add(System.Convert.ToString(ds.HDevis.Rows(i).Item(0)))
        Next
        Return gg
    End Function
    Private Sub FormRBonArab_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientTableAdapter.Fill(Me.DataSetDEvis.Client)
        ' Deselects the client that binding would otherwise leave selected, so the client filter
        ' starts blank.
        Cb_client.SelectedIndex = -1

        Dim ds As New DataSetDEvis
        Dim a As New DataSetDEvisTableAdapters.HDevisTableAdapter
        ds.HDevis.Clear()
        a.FillBy1(ds.HDevis, "Bon Pour")
        TreeView1.Nodes.Clear()
        Dim str As String = Nothing
        Dim s As Double = 0
        For i = 0 To ds.HDevis.Rows.Count - 1
            Dim b As New DataSetDEvisTableAdapters.ClientTableAdapter
            ' ds.Client is refilled for each header using the header's column 2, and the node
            ' shows column 0 of the first client row, so every header needs at least one matching
            ' client.
            b.FillBy(ds.Client, ds.HDevis.Rows(i).Item(2))
            str = (ds.HDevis.Rows(i).Item(0) & " -- " & ds.HDevis.Rows(i).Item(1) & " -- " & FormatNumber(ds.HDevis.Rows(i).Item(4), , , , ) & " -- " & ds.Client.Rows(0).Item(0)).ToString
            ' The total adds the raw column 4 values, not the formatted text shown in the node.
            s += ds.HDevis.Rows(i).Item(4)
            TreeView1.Nodes.Add(str, str)
        Next
        ' Autocomplete is set up after the tree is filled, so it runs a second identical FillBy1
        ' query.
        TextBox1.AutoCompleteCustomSource = autoComleteTb()
        TextBox1.AutoCompleteMode = AutoCompleteMode.Suggest
        TextBox1.AutoCompleteSource = AutoCompleteSource.CustomSource
        lb_toto.Text = FormatNumber(s, , , , )
    End Sub
    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        ' For node text "A12 -- ..." this gives "A12 ", keeping the space that came before the
        ' separator.
        TextBox1.Text = Split(e.Node.Text, "--")(0)
    End Sub
    ''' <summary>
    ''' Runs on every text change, including each keystroke and each tree click, so every change
    ''' queries the database. A report is built only when the header query returns at least one row.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            Dim ds As New DataSetDEvis
            Dim a As New DataSetDEvisTableAdapters.HDevisTableAdapter
            Dim d As New DataSetDEvisTableAdapters.DDevisTableAdapter
            ds.HDevis.Clear()
            a.FillBy(ds.HDevis, TextBox1.Text, "Bon Pour")
            If ds.HDevis.Rows.Count <> 0 Then
                ds.DDevis.Clear()
                d.FillBy(ds.DDevis, TextBox1.Text, "Bon Pour")
                Dim ds2 As New DataSetDEvis
                Dim d2 As New DataSetDEvisTableAdapters.DDevisTableAdapter
                Dim a2 As New DataSetDEvisTableAdapters.HDevisTableAdapter

                For i = 0 To ds.DDevis.Rows.Count - 1
                    ' Copies detail columns 1, 3, 2, 5 and 7 in that order into the report table,
                    ' with 0 for the last field.
                    ds2.DataTable2.AddDataTable2Row(ds.DDevis.Rows(i).Item(1), ds.DDevis.Rows(i).Item(3), ds.DDevis.Rows(i).Item(2), ds.DDevis.Rows(i).Item(5), ds.DDevis.Rows(i).Item(7), 0)
                Next
                Dim c As New DataSetDEvisTableAdapters.ClientTableAdapter
                c.FillBy(ds2.Client, ds.HDevis.Rows(0).Item(2))
                ' Only the first matching header is used. Its date is cut to the day, and the
                ' company name, address and phone come from user settings.
                ds2.DataTable1.AddDataTable1Row(TextBox1.Text, CDate(ds.HDevis.Rows(0).Item(1)).Date, ds2.Client.Rows(0).Item(0), ds.HDevis.Rows(0).Item(4), ds.HDevis.Rows(0).Item(3), "", My.Settings.rs, My.Settings.Addresse + " " + My.Settings.Tel)

                Dim rport As CrystalDecisions.CrystalReports.Engine.ReportDocument
                rport = New arab_A5CrystalBonPour
                rport.SetDataSource(ds2)
                ReplaceReport(CrystalReportViewer1, rport)
                ' The parameters are set after the data source and after the viewer gets the
                ' report.
                rport.SetParameterValue("telc", "")
                rport.SetParameterValue("mtel", My.Settings.Tel)
                rport.SetParameterValue("mad", My.Settings.Addresse)
            End If
        Catch ex As Exception
            ' Any failure, such as a missing client row, only shows its message, and typing can
            ' continue.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Bt_Rech_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Rech.Click
        TreeView1.Nodes.Clear()

        Dim ds As New DataSetDEvis
        Dim a As New DataSetDEvisTableAdapters.HDevisTableAdapter
        ds.HDevis.Clear()
        a.FillBy1(ds.HDevis, "Bon Pour")
        TreeView1.Nodes.Clear()
        Dim str As String = Nothing
        Dim s As Double = 0
        For i = 0 To ds.HDevis.Rows.Count - 1
            Dim d As Date = ds.HDevis.Rows(i).Item("DateD")
            ' Both bounds are inclusive and compare dates only, so with DTP_D on the 1st and
            ' DTP_Fin on the 3rd, headers from any time on the 1st through the 3rd are kept. The
            ' filtering happens in memory after all headers are fetched.
            If d.Date <= DTP_Fin.Value.Date And CDate(ds.HDevis.Rows(i).Item("DateD")).Date >= DTP_D.Value.Date Then
                Dim b As New DataSetDEvisTableAdapters.ClientTableAdapter
                b.FillBy(ds.Client, ds.HDevis.Rows(i).Item(2))
                str = (ds.HDevis.Rows(i).Item(0) & " -- " & ds.HDevis.Rows(i).Item(1) & " -- " & FormatNumber(ds.HDevis.Rows(i).Item(4), , , , ) & " -- " & ds.Client.Rows(0).Item(0)).ToString
                s += ds.HDevis.Rows(i).Item(4)
                TreeView1.Nodes.Add(str, str)
            End If
        Next
        ' The total covers only the headers kept, so an empty range shows a formatted zero.
        lb_toto.Text = FormatNumber(s, , , , )
    End Sub
    Private Sub Bt_Tous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Tous.Click
        Dim ds As New DataSetDEvis
        Dim a As New DataSetDEvisTableAdapters.HDevisTableAdapter
        ds.HDevis.Clear()
        a.FillBy1(ds.HDevis, "Bon Pour")
        TreeView1.Nodes.Clear()
        Dim str As String = Nothing
        Dim s As Double = 0
        For i = 0 To ds.HDevis.Rows.Count - 1
            Dim b As New DataSetDEvisTableAdapters.ClientTableAdapter
            b.FillBy(ds.Client, ds.HDevis.Rows(i).Item(2))
            str = (ds.HDevis.Rows(i).Item(0) & " -- " & ds.HDevis.Rows(i).Item(1) & " -- " & FormatNumber(ds.HDevis.Rows(i).Item(4), , , , ) & " -- " & ds.Client.Rows(0).Item(0)).ToString
            s += ds.HDevis.Rows(i).Item(4)
            TreeView1.Nodes.Add(str, str)
        Next
        lb_toto.Text = FormatNumber(s, , , , )
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        TreeView1.Nodes.Clear()

        Dim ds As New DataSetDEvis
        Dim a As New DataSetDEvisTableAdapters.HDevisTableAdapter
        ds.HDevis.Clear()
        a.FillBy1(ds.HDevis, "Bon Pour")
        TreeView1.Nodes.Clear()
        Dim str As String = Nothing
        Dim s As Double = 0
        For i = 0 To ds.HDevis.Rows.Count - 1
            ' Column 2 of each header, the same value used for the client lookup, is compared with
            ' the selected client's value.
            If ds.HDevis.Rows(i).Item(2) = Cb_client.SelectedValue Then
                Dim b As New DataSetDEvisTableAdapters.ClientTableAdapter
                b.FillBy(ds.Client, ds.HDevis.Rows(i).Item(2))
                str = (ds.HDevis.Rows(i).Item(0) & " -- " & ds.HDevis.Rows(i).Item(1) & " -- " & FormatNumber(ds.HDevis.Rows(i).Item(4), , , , ) & " -- " & ds.Client.Rows(0).Item(0)).ToString
                s += ds.HDevis.Rows(i).Item(4)
                TreeView1.Nodes.Add(str, str)
            End If
        Next
        lb_toto.Text = FormatNumber(s, , , , )
    End Sub
End Class
