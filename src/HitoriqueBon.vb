''' <summary>
''' Lists "Bon Pour" vouchers from the HDevis headers in a tree, totals their amounts and renders a
''' chosen voucher as a Crystal report. Load, Bt_Tous, Bt_Rech and Button1 each reload every "Bon
''' Pour" header with FillBy1, keep all of them or only those matching a date range or client, add
''' one node per kept row and put the sum of column 4 in Lb_toto. Clicking a node copies its voucher
''' number into TextBox1, and the TextChanged handler then builds the report from that number. Every
''' handler creates its own dataset and adapters, so only the form's controls carry data between
''' them.
''' </summary>
Public Class HitoriqueBon

    ''' <summary>
    ''' Builds TextBox1's suggestion list from column 0 of each "Bon Pour" header, converted with
    ''' Convert.ToString. Duplicate values are added again.
    ''' </summary>
    Private Function autoComleteTb() As AutoCompleteStringCollection


        Dim dstod As New DataSetDEvis
        dstod.HDevis.Clear()
        Dim data As New AutoCompleteStringCollection
        Dim hdevis As New DataSetDEvisTableAdapters.HDevisTableAdapter
        hdevis.FillBy1(dstod.HDevis, "Bon Pour")

        For i As Integer = 0 To dstod.HDevis.Rows.Count - 1

            data.Add(Convert.ToString(dstod.HDevis.Rows(i).Item(0)))

        Next
        Return data

    End Function
    ''' <summary>
    ''' Runs on every keystroke and queries the database each time. The report only changes when the
    ''' typed number finds a voucher header. Any exception is shown in a message.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Try
            Dim ds As New DataSetDEvis

            Dim hdevis As New DataSetDEvisTableAdapters.HDevisTableAdapter
            Dim ddevis As New DataSetDEvisTableAdapters.DDevisTableAdapter
            ds.HDevis.Clear()
            ' Header and detail lookups both take the raw text box content and the "Bon Pour"
            ' type.
            hdevis.FillBy(ds.HDevis, TextBox1.Text, "Bon Pour")


            If ds.HDevis.Rows.Count <> 0 Then
                ds.DDevis.Clear()
                ddevis.FillBy(ds.DDevis, TextBox1.Text, "Bon Pour")

                Dim ds2 As New DataSetDEvis

                Dim dDevisBP As New DataSetDEvisTableAdapters.DDevisTableAdapter
                Dim HDevisBP As New DataSetDEvisTableAdapters.HDevisTableAdapter

                For i As Integer = 0 To ds.DDevis.Rows.Count - 1

                    ' Detail columns go into DataTable2 in the order 1, 3, 2, 5, 7, followed by a
                    ' constant 0, so this order must follow the parameter order of
                    ' AddDataTable2Row.
                    ds2.DataTable2.AddDataTable2Row(ds.DDevis.Rows(i).Item(1), ds.DDevis.Rows(i).Item(3), ds.DDevis.Rows(i).Item(2), ds.DDevis.Rows(i).Item(5), ds.DDevis.Rows(i).Item(7), 0)


                Next

                Dim cl As New DataSetDEvisTableAdapters.ClientTableAdapter

                ' Rows(0) on the filled Client table is used as this voucher's customer. If no row
                ' comes back, the exception ends the handler with a message.
                cl.FillBy(ds2.Client, ds.HDevis.Rows(0).Item(2))

                ' The single DataTable1 row holds the typed number, the header date with its time
                ' dropped, the client's column 0, header columns 4 then 3, an empty string, the rs
                ' setting and the address and phone joined by a space.
                ds2.DataTable1.AddDataTable1Row(TextBox1.Text, CDate(ds.HDevis.Rows(0).Item(1)).Date, ds2.Client.Rows(0).Item(0), ds.HDevis.Rows(0).Item(4), ds.HDevis.Rows(0).Item(3), "", My.Settings.rs, My.Settings.Addresse & " " & My.Settings.Tel)


                Dim report As New A5CrystalBonPour

                report.SetDataSource(ds2)
                ReplaceReport(CrystalReportViewer1, report)
                ' The parameters are set on the same report object after it has been passed to
                ' ReplaceReport.
                report.SetParameterValue("telc", "")
                report.SetParameterValue("mtel", My.Settings.Tel)
                report.SetParameterValue("mad", My.Settings.Addresse)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub HitoriqueBon_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ClientTableAdapter.Fill(Me.DataSetDEvis.Client)
        ' Index -1 leaves no client selected, so Button1 compares against an empty selection until
        ' the user picks one.
        Cb_client.SelectedIndex = -1
        Dim ds As New DataSetDEvis


        Dim hdevis As New DataSetDEvisTableAdapters.HDevisTableAdapter

        ds.HDevis.Clear()
        hdevis.FillBy1(ds.HDevis, "Bon Pour")
        TreeView1.Nodes.Clear()


        Dim x As String = Nothing
        Dim y As Double = 0
        For i As Integer = 0 To ds.HDevis.Rows.Count - 1

            Dim Cl As New DataSetDEvisTableAdapters.ClientTableAdapter
            ' The Client table is filled again for each header, and Rows(0) is read as that
            ' header's client. With no Try in this handler, an empty result throws out of Load.
            Cl.FillBy(ds.Client, ds.HDevis.Rows(i).Item(2))
            ' Node text is column 0, column 1, the formatted amount and the client name, separated
            ' by " -- ". The click handler relies on the number coming first.
            x = (ds.HDevis.Rows(i).Item(0) & " -- " & ds.HDevis.Rows(i).Item(1) & " -- " & FormatNumber(ds.HDevis.Rows(i).Item(4)).ToString & " -- " & ds.Client.Rows(0).Item(0)).ToString()
            ' Column 4 is summed through late binding. For example, amounts 100 and 250.5 give
            ' 350.5.
            y = y + ds.HDevis.Rows(i).Item(4)
            TreeView1.Nodes.Add(x, x)


        Next
        TextBox1.AutoCompleteCustomSource = autoComleteTb()
        TextBox1.AutoCompleteMode = AutoCompleteMode.Suggest
        TextBox1.AutoCompleteSource = AutoCompleteSource.CustomSource
        Lb_toto.Text = FormatNumber(y)


    End Sub

    Private Sub TreeView1_NodeMouseClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick

        ' Splitting "12 -- a -- b -- c" on "--" gives "12 " at index 0, so the trailing space is
        ' kept in the text box.
        TextBox1.Text = Split(e.Node.Text, "--")(0)

    End Sub

    ''' <summary>
    ''' Shows the same full listing as Load, without reloading the client combo or the autocomplete
    ''' list.
    ''' </summary>
    Private Sub Bt_Tous_Click(sender As Object, e As EventArgs) Handles Bt_Tous.Click
        Dim ds As New DataSetDEvis


        Dim hdevis As New DataSetDEvisTableAdapters.HDevisTableAdapter

        ds.HDevis.Clear()
        hdevis.FillBy1(ds.HDevis, "Bon Pour")
        TreeView1.Nodes.Clear()


        Dim x As String = Nothing
        Dim y As Double = 0
        For i As Integer = 0 To ds.HDevis.Rows.Count - 1

            Dim Cl As New DataSetDEvisTableAdapters.ClientTableAdapter
            Cl.FillBy(ds.Client, ds.HDevis.Rows(i).Item(2))
            x = (ds.HDevis.Rows(i).Item(0) & " -- " & ds.HDevis.Rows(i).Item(1) & " -- " & FormatNumber(ds.HDevis.Rows(i).Item(4)).ToString & " -- " & ds.Client.Rows(0).Item(0)).ToString()
            y = y + ds.HDevis.Rows(i).Item(4)
            TreeView1.Nodes.Add(x, x)


        Next
        Lb_toto.Text = FormatNumber(y)

    End Sub

    Private Sub Bt_Rech_Click(sender As Object, e As EventArgs) Handles Bt_Rech.Click
        TreeView1.Nodes.Clear()
        Dim ds As New DataSetDEvis


        Dim hdevis As New DataSetDEvisTableAdapters.HDevisTableAdapter

        ds.HDevis.Clear()
        hdevis.FillBy1(ds.HDevis, "Bon Pour")
        TreeView1.Nodes.Clear()


        Dim x As String = Nothing
        Dim y As Double = 0
        For i As Integer = 0 To ds.HDevis.Rows.Count - 1
            Dim z As Date = ds.HDevis.Rows(i).Item("DateD")
            ' Both bounds are inclusive and compared by date only. For example, with DTP_D on the
            ' 3rd and DTP_Fin on the 5th, a header dated the 5th at 18:00 is kept.
            If z.Date <= DTP_Fin.Value.Date And CDate(ds.HDevis.Rows(i).Item("DateD")).Date >= DTP_D.Value.Date Then

                Dim Cl As New DataSetDEvisTableAdapters.ClientTableAdapter
                Cl.FillBy(ds.Client, ds.HDevis.Rows(i).Item(2))
                x = (ds.HDevis.Rows(i).Item(0) & " -- " & ds.HDevis.Rows(i).Item(1) & " -- " & FormatNumber(ds.HDevis.Rows(i).Item(4)).ToString & " -- " & ds.Client.Rows(0).Item(0)).ToString()
                y = y + ds.HDevis.Rows(i).Item(4)
                TreeView1.Nodes.Add(x, x)

            End If

        Next

        Lb_toto.Text = FormatNumber(y)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TreeView1.Nodes.Clear()
        Dim ds As New DataSetDEvis


        Dim hdevis As New DataSetDEvisTableAdapters.HDevisTableAdapter

        ds.HDevis.Clear()
        hdevis.FillBy1(ds.HDevis, "Bon Pour")
        TreeView1.Nodes.Clear()


        Dim x As String = Nothing
        Dim y As Double = 0
        For i As Integer = 0 To ds.HDevis.Rows.Count - 1

            ' The header's client key in column 2 is compared with the combo's SelectedValue
            ' through late-bound equality.
            If ds.HDevis.Rows(i).Item(2) = Cb_client.SelectedValue Then

                Dim Cl As New DataSetDEvisTableAdapters.ClientTableAdapter
                Cl.FillBy(ds.Client, ds.HDevis.Rows(i).Item(2))
                x = (ds.HDevis.Rows(i).Item(0) & " -- " & ds.HDevis.Rows(i).Item(1) & " -- " & FormatNumber(ds.HDevis.Rows(i).Item(4)).ToString & " -- " & ds.Client.Rows(0).Item(0)).ToString()
                y = y + ds.HDevis.Rows(i).Item(4)
                TreeView1.Nodes.Add(x, x)

            End If
        Next

        Lb_toto.Text = FormatNumber(y)
    End Sub

End Class
