''' <summary>
''' Builds, saves and prints "Bon Pour" vouchers. A voucher is a header row in HDevis plus one row
''' per line in DDevis, and both are written through the DataSetDEvis table adapters. Bt_nouv resets
''' the form and proposes the next number from incrND. Grid edits recompute each line amount and the
''' totals in the shared fields som and somtva, then write them to the total labels. Button1
''' validates, inserts the header and then the lines, and shows the Crystal report; Bt_ipm prints
''' the grid without saving. Saving and printing read the totals back from the label texts, so those
''' labels must already reflect the grid.
''' </summary>
Public Class BonPourAr


    ''' <summary>
    ''' Pre-tax total: the sum of column 6 over every grid row, rebuilt from zero by each
    ''' recalculation.
    ''' </summary>
    Dim som As Double = 0
    ''' <summary>
    ''' Tax total: column 6 times My.Settings.tva, summed only over rows whose column 2 is true.
    ''' </summary>
    Dim somtva As Double = 0

    ''' <summary>
    ''' Suggestions for Tx_nf: column 0 of the HDevis rows returned by FillBy1 for type "Bon Pour".
    ''' It is built once at load, so numbers saved later only appear after the form reopens.
    ''' </summary>
    Private Function autoComleteTb() As AutoCompleteStringCollection
        Dim da As New DataSetDEvis
        da.HDevis.Clear()
        Dim auto As New AutoCompleteStringCollection
        Dim Hadp As New DataSetDEvisTableAdapters.HDevisTableAdapter

        Hadp.FillBy1(da.HDevis, "Bon Pour")
        For i As Integer = 0 To da.HDevis.Rows.Count - 1
            auto.Add(Convert.ToString(da.HDevis.Rows(i)(0)))
        Next

        Return auto
    End Function


    ''' <summary>
    ''' Proposes the next number as a three-digit-padded counter, a slash and the current year. It
    ''' scans every HDevis row and keeps only "Bon Pour" rows from this year, taking the highest
    ''' numeric prefix of "id". The incoming argument is overwritten whenever a branch matches.
    ''' </summary>
    Public Function incrND(ByVal ID As String) As String
        Dim dt As New DataSetDEvis
        Dim hADP As New DataSetDEvisTableAdapters.HDevisTableAdapter
        dt.HDevis.Clear()
        hADP.Fill(dt.HDevis)

        Dim nDevis As String
        Dim id2 As Integer = 0
        Dim nDevis2 As String = Nothing
        Dim found As Boolean = False

        ' An empty table starts the count: "0" + 1 is evaluated as a number, giving "001/" and the
        ' year.
        If dt.HDevis.Rows.Count = 0 Then
            nDevis = "0"
            ID = "00" _
                 & Val(nDevis + 1).ToString & "/" & Now.Year
        Else

            For i As Integer = 0 To dt.HDevis.Rows.Count - 1
                ' A number typed without "/" has an empty year part, so it never counts.
                If (dt.HDevis.Rows(i)("Type").ToString = "Bon Pour") And (Val((Split(dt.HDevis.Rows(i)(0) & "/", "/")(1))) = Now.Year) Then
                    found = True
                    ' Val reads the leading digits of the part before "/", so "012" counts as 12.
                    ' Only a larger value replaces id2, which leaves the highest prefix.
                    If (id2 < Val((Split(dt.HDevis.Rows(i)("id"), "/")(0)))) Then
                        id2 = CInt(Val((Split(dt.HDevis.Rows(i)("id"), "/")(0))))
                    End If
                End If
            Next

            ' Rows exist, but none are "Bon Pour" for this year, so the count restarts at 001 for
            ' the new year.
            If found = False Then
                nDevis = "0"
                ID = "00" _
                     & Val(nDevis + 1).ToString & "/" & Now.Year
            Else
                nDevis = id2.ToString
                ' The bounds are set so the next number gets three digits. Highest 8 gives "009",
                ' 9 gives "010", 98 gives "099", and 99 gives "100" with no padding.
                If (Val(nDevis) > 0 And Val(nDevis) < 9) Then
                    ID = "00" _
                    & Val(nDevis + 1).ToString & "/" & Now.Year
                ElseIf Val(nDevis) >= 9 And Val(nDevis) < 99 Then
                    ID = "0" _
                     & Val(nDevis + 1).ToString & "/" & Now.Year
                ElseIf (Val(nDevis) >= 99) Then
                    ID = Val(nDevis + 1).ToString & "/" & Now.Year
                End If
            End If

        End If

        Return ID
    End Function

    ''' <summary>
    ''' Starts a new voucher. It clears the grid and totals, unlocks the inputs and the save and
    ''' print buttons, and fills Tx_nf with the proposed number.
    ''' </summary>
    Private Sub Bt_nouv_Click(sender As Object, e As EventArgs) Handles Bt_nouv.Click
        DTP_DateF.Enabled = True
        DataGridView2.Enabled = True
        ComboBox1.Enabled = True
        Tx_observation.Text = Nothing

        Bt_nouv.Enabled = False
        DataGridView2.Rows.Clear()

        Lb_sommetva.Text = "0.00"
        Lb_sommeht.Text = "0.00"
        Lb_sommettc.Text = "0.00"
        Lb_sommetimbre.Text = "0.00"
        DTP_DateF.Value = Now.Date
        Dim mm As String = Nothing

        Tx_observation.Enabled = True
        Bt_ipm.Enabled = True
        Button1.Enabled = True
        Button2.Enabled = True
        ' mm is Nothing only as the argument slot; incrND returns the number it builds.
        Tx_nf.Text = incrND(mm)
        Tx_nf.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the voucher and shows it. The checks run in order: at least one line besides the
    ''' grid's empty new row, a selected client, a number DevisExiste does not already report, and a
    ''' designation on every line.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A count of 1 means only the new-row placeholder is present.
        If DataGridView2.Rows.Count <= 1 Then
            MsgBox("la liste est vide..", MsgBoxStyle.Exclamation, "erreur")
        ElseIf (ComboBox1.SelectedIndex = -1) Then
            MsgBox("séléctionnez un client ...!", MsgBoxStyle.Exclamation, "erreur")
            ComboBox1.Focus()
        ElseIf DevisExiste(Tx_nf.Text, "Bon Pour") Then
            MsgBox("الوصل موجود", MsgBoxStyle.Exclamation, "erreur")
        Else

            ' RowCount - 2 stops before the placeholder row, which is never validated or saved.
            For i = 0 To DataGridView2.RowCount - 2
                If (DataGridView2.Rows(i).Cells(1).Value = Nothing) Then
                    MsgBox("التفصيل في الصف  " & i + 1 & " غير معرف ", MsgBoxStyle.Exclamation, "erreur")
                    DataGridView2.Rows(i).Cells(1).Selected = True
                    DataGridView2.CurrentRow.Selected = False
                    Exit Sub
                End If
            Next

            ' Locks the form before writing, so the same voucher cannot be edited and saved again.
            ' Bt_nouv is re-enabled to start the next one.
            DataGridView2.Enabled = False
            Tx_nf.Enabled = False
            DTP_DateF.Enabled = False
            Button1.Enabled = False
            Bt_nouv.Enabled = True

            Dim dt As New DataSetDEvis
            Dim dda As New DataSetDEvisTableAdapters.DDevisTableAdapter
            Dim hda As New DataSetDEvisTableAdapters.HDevisTableAdapter
            ' The totals are parsed from the formatted labels. Only the pre-tax and tax totals are
            ' stored; Bt_openFacture rebuilds the overall total as their sum.
            hda.Insert(Tx_nf.Text, DTP_DateF.Value.Date, ComboBox1.SelectedValue, Tx_observation.Text, CSng(Lb_sommeht.Text), CSng(Lb_sommetva.Text), "Bon Pour", 0)

            ' Each line is stored under the voucher number. At the same time it is added to
            ' DataTable2, which feeds the report's detail section.
            For i = 0 To DataGridView2.RowCount - 2
                ' A line whose quantity and price were never edited has no M yet and is stored
                ' as 0. The argument order differs from AddDataTable2Row below.
                dda.InsertQuery(Tx_nf.Text, DataGridView2.Rows(i).Cells(1).Value, DataGridView2.Rows(i).Cells(5).Value, DataGridView2.Rows(i).Cells(3).Value, 0, DataGridView2.Rows(i).Cells(4).Value, DataGridView2.Rows(i).Cells(2).Value, CDbl(DataGridView2.Rows(i).Cells(6).Value), "Bon Pour")
                dt.DataTable2.AddDataTable2Row(DataGridView2.Rows(i).Cells(1).Value, DataGridView2.Rows(i).Cells(3).Value, DataGridView2.Rows(i).Cells(5).Value, DataGridView2.Rows(i).Cells(4).Value, CDbl(DataGridView2.Rows(i).Cells(6).Value), 0)
            Next

            ' DataTable1 holds the single header row the report needs: number, date, client
            ' display text, overall total, observation and the company fields from My.Settings.
            dt.DataTable1.AddDataTable1Row(Tx_nf.Text, DTP_DateF.Value.Date, ComboBox1.Text, CDbl(Lb_sommettc.Text), Tx_observation.Text, "", My.Settings.rs, My.Settings.Addresse + " " + My.Settings.Tel)


            Dim CMR As New arab_A5CrystalBonPour

            ' The data source is set before the parameters, and the viewer is given the report
            ' before it is shown.
            CMR.SetDataSource(dt)
            Dim frm As New FormViewRD
            frm.CrystalReportViewer1.ReportSource = CMR
            ' The "ml" parameter gets the total in words, using the converter that matches the
            ' currency setting. FormatNumber gives two decimals without digit grouping, so 1234.5
            ' is passed as "1234.50". Any other currency leaves "ml" empty.
            If (My.Settings.currency = "دينار") Then
                Dim greordernumber As New NumberToWords
                CMR.SetParameterValue("ml", greordernumber.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
            ElseIf My.Settings.currency = "جنيه" Then
                Dim greordernumber As New nbtolaterDj
                CMR.SetParameterValue("ml", greordernumber.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
            ElseIf My.Settings.currency = "درهم" Then
                Dim greordernumber As New nbtolaterder
                CMR.SetParameterValue("ml", greordernumber.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
            ElseIf My.Settings.currency = "ريـال" Then
                Dim greordernumber As New nbtolaterRial
                CMR.SetParameterValue("ml", greordernumber.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
            Else
                CMR.SetParameterValue("ml", "")
            End If
            CMR.SetParameterValue("telc", "")
            CMR.SetParameterValue("mtel", My.Settings.Tel)
            CMR.SetParameterValue("mad", My.Settings.Addresse)

            ' ShowDialog blocks until the viewer is closed; the form is disposed afterwards.
            frm.ShowDialog()
            frm.Dispose()
            ' Reapplies the locked state set before saving.
            DataGridView2.Enabled = False
            Tx_nf.Enabled = False
            DTP_DateF.Enabled = False
            Button1.Enabled = False
            Bt_nouv.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Prints whatever the grid and labels currently hold, with none of the checks Button1 makes.
    ''' It therefore works for a draft or a voucher reopened with Bt_openFacture. Its parameter
    ''' logic duplicates Button1, so a change to the report parameters must be made in both.
    ''' </summary>
    Private Sub Bt_ipm_Click(sender As Object, e As EventArgs) Handles Bt_ipm.Click
        Dim dt As New DataSetDEvis
        Dim CMR As New arab_A5CrystalBonPour
        Dim ddp As New DataSetDEvisTableAdapters.DDevisTableAdapter
        Dim hADP As New DataSetDEvisTableAdapters.HDevisTableAdapter
        dt.DataTable2.Clear()
        ' Like saving, this skips the placeholder row and prints a line with no M yet as 0.
        For i = 0 To DataGridView2.RowCount - 2
            dt.DataTable2.AddDataTable2Row(DataGridView2.Rows(i).Cells(1).Value, DataGridView2.Rows(i).Cells(3).Value, DataGridView2.Rows(i).Cells(5).Value, DataGridView2.Rows(i).Cells(4).Value, CDbl(DataGridView2.Rows(i).Cells(6).Value), 0)
        Next

        ' DataTable1 is cleared so the report always receives exactly one header row.
        dt.DataTable1.Clear()
        dt.DataTable1.AddDataTable1Row(Tx_nf.Text, DTP_DateF.Value.Date, ComboBox1.Text, CDbl(Lb_sommettc.Text), Tx_observation.Text, "", My.Settings.rs, My.Settings.Addresse + " " + My.Settings.Tel)

        CMR.SetDataSource(dt)
        Dim frm As New FormViewRD
        frm.CrystalReportViewer1.ReportSource = CMR

        ' Same currency choice as in Button1, with the total formatted to two decimals without
        ' grouping.
        If (My.Settings.currency = "دينار") Then
            Dim greordernumber As New NumberToWords
            CMR.SetParameterValue("ml", greordernumber.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
        ElseIf My.Settings.currency = "جنيه" Then
            Dim greordernumber As New nbtolaterDj
            CMR.SetParameterValue("ml", greordernumber.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
        ElseIf My.Settings.currency = "درهم" Then
            Dim greordernumber As New nbtolaterder
            CMR.SetParameterValue("ml", greordernumber.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
        ElseIf My.Settings.currency = "ريـال" Then
            Dim greordernumber As New nbtolaterRial
            CMR.SetParameterValue("ml", greordernumber.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
        Else
            CMR.SetParameterValue("ml", "")
        End If

        CMR.SetParameterValue("telc", "")
        CMR.SetParameterValue("mtel", My.Settings.Tel)
        CMR.SetParameterValue("mad", My.Settings.Addresse)
        frm.ShowDialog()
        frm.Dispose()

    End Sub

    ''' <summary>
    ''' Designation suggestions: column 1 of every DDevis row, of any type. It is reloaded each time
    ''' a designation cell starts editing, and repeated entries are kept.
    ''' </summary>
    Private Function autoComleteTb1() As AutoCompleteStringCollection

        Dim da As New DataSetDEvis
        da.DDevis.Clear()
        Dim auto As New AutoCompleteStringCollection
        Dim ddAdp As New DataSetDEvisTableAdapters.DDevisTableAdapter

        ddAdp.Fill(da.DDevis)
        For i As Integer = 0 To da.DDevis.Rows.Count - 1
            auto.Add(Convert.ToString(da.DDevis.Rows(i)(1)))
        Next

        Return auto
    End Function

    ''' <summary>
    ''' Column 5 of every DDevis row, offered as suggestions when the grid's column 4 is edited.
    ''' </summary>
    Private Function autoComleteTbU() As AutoCompleteStringCollection
        Dim da As New DataSetDEvis
        da.DDevis.Clear()
        Dim auto As New AutoCompleteStringCollection
        Dim ddAdp As New DataSetDEvisTableAdapters.DDevisTableAdapter

        ddAdp.Fill(da.DDevis)
        For i As Integer = 0 To da.DDevis.Rows.Count - 1
            auto.Add(Convert.ToString(da.DDevis.Rows(i)(5)))
        Next

        Return auto
    End Function

    ''' <summary>
    ''' Adds autocomplete to the text box the grid uses for editing. It does so only for column 1
    ''' and column 4, and only while their header texts match exactly; a renamed header silently
    ''' disables the suggestions.
    ''' </summary>
    Private Sub DataGridView2_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView2.EditingControlShowing
        If DataGridView2.CurrentCell.ColumnIndex = 1 Then
            Dim Headertexte As String = DataGridView2.Columns(1).HeaderText
            If Headertexte.Equals("التفصيل") Then
                ' TryCast yields Nothing for a non-text editor, such as a checkbox column, which
                ' is then left alone.
                Dim autoText As TextBox = TryCast(e.Control, TextBox)
                If autoText IsNot Nothing Then
                    autoText.AutoCompleteMode = AutoCompleteMode.Suggest
                    autoText.AutoCompleteSource = AutoCompleteSource.CustomSource
                    autoText.AutoCompleteCustomSource = autoComleteTb1()
                End If
            End If
        End If

        If DataGridView2.CurrentCell.ColumnIndex = 4 Then
            Dim Headertexte As String = DataGridView2.Columns(4).HeaderText
            If Headertexte.Equals("الوحدة") Then
                Dim autoText As TextBox = TryCast(e.Control, TextBox)
                If autoText IsNot Nothing Then
                    autoText.AutoCompleteMode = AutoCompleteMode.Suggest
                    autoText.AutoCompleteSource = AutoCompleteSource.CustomSource
                    autoText.AutoCompleteCustomSource = autoComleteTbU()

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the client form. New clients reach ComboBox1 through the refresh in
    ''' ComboBox1_MouseHover.
    ''' </summary>
    Private Sub Bt_nc_Click(sender As Object, e As EventArgs) Handles Bt_nc.Click
        clientar.Show()
    End Sub

    ''' <summary>
    ''' Reloads a stored voucher whose number is typed in Tx_nf. The grid is cleared before the
    ''' lookup, so an unknown number leaves an empty grid and the other fields as they were.
    ''' </summary>
    Private Sub Bt_openFacture_Click(sender As Object, e As EventArgs) Handles Bt_openFacture.Click
        Dim da As New DataSetDEvis
        DataGridView2.Rows.Clear()
        Dim ADP As New DataSetDEvisTableAdapters.HDevisTableAdapter
        Dim dtp As New DataSetDEvisTableAdapters.DDevisTableAdapter
        da.HDevis.Clear()
        ADP.FillBy(da.HDevis, Tx_nf.Text, "Bon Pour")

        If (da.HDevis.Rows.Count <> 0) Then
            DTP_DateF.Value = CDate(da.HDevis.Rows(0)(1))
            ' The client is selected by its stored key, which must be present in the list
            ' ComboBox1 is bound to.
            ComboBox1.SelectedValue = da.HDevis.Rows(0)(2)
            Tx_observation.Text = da.HDevis.Rows(0)(3)
            Lb_sommeht.Text = FormatNumber(da.HDevis.Rows(0)(4))
            Lb_sommetva.Text = FormatNumber(da.HDevis.Rows(0)(5))
            ' The overall total is not stored, so it is rebuilt as pre-tax plus tax, for example
            ' 100 + 19 = 119. The stamp label is left unchanged.
            Lb_sommettc.Text = FormatNumber(da.HDevis.Rows(0)(4) + da.HDevis.Rows(0)(5))
            da.DDevis.Clear()
            dtp.FillBy(da.DDevis, Tx_nf.Text, "Bon Pour")
            For i As Integer = 0 To da.DDevis.Rows.Count - 1
                ' Column 0 gets the running row number. The other values follow the grid order:
                ' designation, tax flag, quantity, unit, unit price, amount.
                DataGridView2.Rows.Add _
                    (i + 1, _
                     da.DDevis.Rows(i)("Désignation"), _
                     da.DDevis.Rows(i)("tva"), _
                     da.DDevis.Rows(i)("Quantité"), _
                     da.DDevis.Rows(i)("Unité"), _
                     da.DDevis.Rows(i)("PrixU"), _
                     da.DDevis.Rows(i)("Montant"))
            Next

            ' Editing and printing are re-enabled, but Button1 is not, so a reopened voucher is
            ' not saved again from here.
            ComboBox1.Enabled = True
            DTP_DateF.Enabled = True
            DataGridView2.Enabled = True
            Bt_ipm.Enabled = True
            Bt_nouv.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Fills the client list behind ComboBox1 and attaches the number suggestions once.
    ''' </summary>
    Private Sub DevisAr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClientTableAdapter.Fill(DataSetDEvis.Client)
        Me.Tx_nf.AutoCompleteCustomSource = autoComleteTb()
        Me.Tx_nf.AutoCompleteMode = AutoCompleteMode.Suggest
        Me.Tx_nf.AutoCompleteSource = AutoCompleteSource.CustomSource
    End Sub

    ''' <summary>
    ''' Refills the client list on hover, so clients added in clientar appear. The refill can drop
    ''' the selection, so the previous value is put back when there was one.
    ''' </summary>
    Private Sub ComboBox1_MouseHover(sender As Object, e As EventArgs) Handles ComboBox1.MouseHover
        Dim sel As Object = ComboBox1.SelectedValue
        Me.DataSetDEvis.Client.Clear()
        Me.ClientTableAdapter.Fill(Me.DataSetDEvis.Client)
        If sel IsNot Nothing Then ComboBox1.SelectedValue = sel
    End Sub

    ''' <summary>
    ''' Recomputes a line and all totals when its tax flag (2), quantity (3) or price (5) is edited.
    ''' The three blocks below are identical apart from the column they answer. Column 1 edits are
    ''' checked for duplicates instead.
    ''' </summary>
    Private Sub DataGridView2_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellEndEdit

        If e.ColumnIndex = 2 Then
            Dim prixUnit As Double = 0
            Dim quantite As Double = 0

            Try
                ' Both values are zeroed only when both cells are empty. If just one is empty,
                ' Nothing converts to 0, so the amount is 0. Non-numeric text throws and goes to
                ' the Catch.
                If ((DataGridView2.Rows(e.RowIndex).Cells(5).Value = Nothing) And (DataGridView2.Rows(e.RowIndex).Cells(3).Value = Nothing)) Then
                    prixUnit = 0
                    quantite = 0
                Else
                    prixUnit = DataGridView2.Rows(e.RowIndex).Cells(5).Value
                    quantite = DataGridView2.Rows(e.RowIndex).Cells(3).Value
                End If
                ' The amount is price times quantity, for example 12.5 × 3 = 37.5.
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = prixUnit * quantite

                som = 0
                somtva = 0
                ' Every row is summed, including the placeholder, whose empty amount adds 0.
                For i = 0 To DataGridView2.Rows.Count - 1
                    ' A row with its tax box ticked adds amount × rate; with a rate of 0.19, an
                    ' amount of 100 adds 19.
                    If DataGridView2.Rows(i).Cells(2).Value Then
                        somtva += DataGridView2.Rows(i).Cells(6).Value * My.Settings.tva
                    End If
                    som += DataGridView2.Rows(i).Cells(6).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)

                Dim sous_total = som + somtva

                ' The stamp is always 0 here, so the overall total equals pre-tax plus tax.
                Dim timbre As Double = 0

                Lb_sommetimbre.Text = FormatNumber(timbre)

                Lb_sommettc.Text = FormatNumber(timbre + sous_total)


            Catch ex As Exception
                ' Non-numeric input lands here. Price, quantity and M are zeroed and the
                ' totals recomputed.
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
                ' Calls the column 6 handler directly to recompute the amount and totals from the
                ' zeroed cells.
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(6, e.RowIndex))
            End Try

        End If


        ' Price edited: same recalculation as for the tax flag.
        If e.ColumnIndex = 5 Then
            Dim prixUnit As Double = 0
            Dim quantite As Double = 0

            Try
                If ((DataGridView2.Rows(e.RowIndex).Cells(5).Value = Nothing) And (DataGridView2.Rows(e.RowIndex).Cells(3).Value = Nothing)) Then
                    prixUnit = 0
                    quantite = 0

                Else
                    prixUnit = DataGridView2.Rows(e.RowIndex).Cells(5).Value
                    quantite = DataGridView2.Rows(e.RowIndex).Cells(3).Value
                End If
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = prixUnit * quantite

                som = 0
                somtva = 0
                For i = 0 To DataGridView2.Rows.Count - 1

                    If DataGridView2.Rows(i).Cells(2).Value Then
                        somtva += DataGridView2.Rows(i).Cells(6).Value * My.Settings.tva
                    End If
                    som += DataGridView2.Rows(i).Cells(6).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)

                Dim sous_total = som + somtva

                Dim timbre As Double = 0

                Lb_sommetimbre.Text = FormatNumber(timbre)

                Lb_sommettc.Text = FormatNumber(timbre + sous_total)
            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(6, e.RowIndex))
            End Try

        End If
        ' Quantity edited: same recalculation again.
        If e.ColumnIndex = 3 Then
            Dim prixUnit As Double = 0
            Dim quantite As Double = 0

            Try
                If ((DataGridView2.Rows(e.RowIndex).Cells(5).Value = Nothing) And (DataGridView2.Rows(e.RowIndex).Cells(3).Value = Nothing)) Then
                    prixUnit = 0
                    quantite = 0
                Else
                    prixUnit = DataGridView2.Rows(e.RowIndex).Cells(5).Value
                    quantite = DataGridView2.Rows(e.RowIndex).Cells(3).Value
                End If
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = prixUnit * quantite

                som = 0
                somtva = 0
                For i = 0 To DataGridView2.Rows.Count - 1

                    If DataGridView2.Rows(i).Cells(2).Value Then
                        somtva += DataGridView2.Rows(i).Cells(6).Value * My.Settings.tva
                    End If
                    som += DataGridView2.Rows(i).Cells(6).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)

                Dim sous_total = som + somtva

                Dim timbre As Double = 0

                Lb_sommetimbre.Text = FormatNumber(timbre)

                Lb_sommettc.Text = FormatNumber(timbre + sous_total)
            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(6, e.RowIndex))
            End Try

        End If

        ' Rejects a designation already used on another row by clearing the edited cell and
        ' warning. The cleared cell then makes Button1 refuse to save until it is filled.
        If e.ColumnIndex = 1 Then
            For i As Integer = 0 To DataGridView2.Rows.Count - 1
                If i <> e.RowIndex AndAlso DataGridView2.Rows(i).Cells(1).Value = DataGridView2.Rows(e.RowIndex).Cells(1).Value Then
                    DataGridView2.Rows(e.RowIndex).Cells(1).Value = ""
                    MsgBox("هناك عنصر مكرر ....", MsgBoxStyle.Critical, "erreur")
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Runs when the user enters the amount column, and when called from the CellEndEdit Catch
    ''' blocks. It recomputes that row's amount from price × quantity and then all the totals.
    ''' </summary>
    Private Sub DataGridView2_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellEnter
        If e.ColumnIndex = 6 Then
            Try
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = DataGridView2.Rows(e.RowIndex).Cells(5).Value * DataGridView2.Rows(e.RowIndex).Cells(3).Value
                som = 0
                somtva = 0
                For i = 0 To DataGridView2.Rows.Count - 1
                    If DataGridView2.Rows(i).Cells(2).Value Then
                        somtva += DataGridView2.Rows(i).Cells(6).Value * My.Settings.tva

                    End If
                    som += DataGridView2.Rows(i).Cells(6).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)

                Dim sous_total = som + somtva

                Dim timbre As Double = 0

                Lb_sommetimbre.Text = FormatNumber(timbre)

                Lb_sommettc.Text = FormatNumber(timbre + sous_total)


            Catch ex As Exception
                ' On failure, only price and quantity are zeroed; the amount and totals keep their
                ' previous values until the next recalculation.
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
            End Try
        End If

    End Sub

End Class
