' Runs the quote ("Devis") entry form. It proposes the next yearly quote number, keeps each grid
' line's amount and the HT, TVA and TTC totals current while cells are edited, and saves the
' header and lines through the DataSetDEvis table adapters. It shows the quote in a Crystal
' report, and can reload a saved quote by its number. The grid columns are: 0 row number, 1
' designation, 2 TVA flag, 3 quantity, 4 unit, 5 unit price, 6 amount. The fields som and somtva
' and the total labels are shared by the recalculation handlers, and the label text is what later
' gets saved and printed. Bt_nouv has to run first: it enables the inputs and fills Tx_nf before
' Button1 can save.
Imports CrystalDecisions.CrystalReports.Engine
Public Class DevisAr
    ''' <summary>
    ''' Pre-tax sum of column 6 over all grid rows. Every recalculation in CellEndEdit and CellEnter
    ''' resets it to zero and rebuilds it, so it only holds a meaningful value right after one of
    ''' them.
    ''' </summary>
    Dim som As Double = 0
    ''' <summary>
    ''' TVA sum, built in the same pass as som. Only rows whose column 2 is true add to it, each
    ''' adding its amount times My.Settings.tva.
    ''' </summary>
    Dim somtva As Double = 0

    ''' <summary>
    ''' Reads the header rows that FillBy1 returns for the type "Devis" and collects their first
    ''' column as text for Tx_nf's suggestions. Convert.ToString turns a database null into an empty
    ''' entry, and repeated values are added as they are.
    ''' </summary>
    Private Function autoComleteTb() As AutoCompleteStringCollection 'AutoComplete TextBox
        Dim DataSetDEvis As New DataSetDEvis
        DataSetDEvis.HDevis.Clear()
        Dim autoComleteDataBase As New AutoCompleteStringCollection
        Dim daG As New Facturation.DataSetDEvisTableAdapters.HDevisTableAdapter
        daG.FillBy1(DataSetDEvis.HDevis, "Devis")
        For i = 0 To DataSetDEvis.HDevis.Rows.Count - 1
            autoComleteDataBase.Add(Convert.ToString(DataSetDEvis.HDevis.Rows(i).Item(0)))
        Next
        Return autoComleteDataBase
    End Function
    ''' <summary>
    ''' Builds the next quote number as a padded counter, a slash and the current year. It takes the
    ''' highest counter among this year's "Devis" headers and adds one. The incoming ID is
    ''' overwritten on every path that assigns it.
    ''' </summary>
    Public Function incrND(ByVal ID As String) As String
        Dim dataset As New DataSetDEvis
        Dim DAHD As New Facturation.DataSetDEvisTableAdapters.HDevisTableAdapter
        dataset.HDevis.Clear()
        DAHD.Fill(dataset.HDevis)
        Dim incrInt As Integer
        Dim strID As String
        Dim verifyexi As Boolean
        incrInt = 0
        strID = Nothing
        verifyexi = False
        ' With no header rows at all, numbering starts at 001 for the current year.
        If dataset.HDevis.Rows.Count = 0 Then
            strID = "0"
            ID = "00" & Val(strID + 1).ToString & "/" & Now().Year
            Return ID
        Else
            ' Each row counts only when its Type is "Devis" and its first column falls in the
            ' current year. Rows of other types, or from other years, never raise the counter.
            For i As Integer = 0 To dataset.HDevis.Rows.Count - 1
                Dim bl, by As Boolean
                bl = dataset.HDevis.Rows(i).Item("Type").ToString = "Devis"
                ' The part after the slash is compared with the current year. A number typed
                ' without "/" has an empty year part, so it never counts.
                by = Val(Split((dataset.HDevis.Rows(i).Item(0) & "/"), "/", -1)(1)) = Now().Year
                If (bl And by) Then
                    verifyexi = True
                    ' The text before the slash of the id column is read with Val, so "012" gives
                    ' 12. incrInt keeps the largest value seen.
                    If incrInt < Val(Split((dataset.HDevis.Rows(i).Item("id")), "/", -1)(0)) Then
                        incrInt = Val(Split((dataset.HDevis.Rows(i).Item("id")), "/", -1)(0))
                    End If
                End If
            Next
            ' Rows exist, but none are this year's quotes, so the counter restarts at 001.
            If Not verifyexi Then
                strID = "0"
                ID = "00" & Val(strID + 1).ToString & "/" & Now().Year
                Return ID
            Else
                strID = incrInt.ToString
            End If

            ' Pads the next counter to three digits. A maximum of 7 gives "008", 8 gives "009", 9
            ' gives "010", 98 gives "099", and 99 or more gives the plain number, such as "100",
            ' each followed by "/" and the year.
            If Val(strID) > 0 And Val(strID) < 9 Then
                ID = "00" & Val(strID + 1).ToString & "/" & Now().Year
            ElseIf Val(strID) >= 9 And Val(strID) < 99 Then
                ID = "0" & Val(strID + 1).ToString & "/" & Now().Year
            ElseIf Val(strID) >= 99 Then
                ID = Val(strID + 1).ToString & "/" & Now().Year
            End If
        End If
        Return ID
    End Function
    ''' <summary>
    ''' Starts a new quote. It unlocks the inputs, empties the grid and zeroes the four total
    ''' labels, sets today's date and fills Tx_nf with the number from incrND. Tx_nf stays editable,
    ''' so the user can still change the proposed number before saving.
    ''' </summary>
    Private Sub Bt_nouv_Click(sender As System.Object, e As System.EventArgs) Handles Bt_nouv.Click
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
        Dim ID As String = Nothing
        Tx_observation.Enabled = True
        Bt_ipm.Enabled = True
        Button1.Enabled = True
        Button2.Enabled = True
        Tx_nf.Text = incrND(ID)
        Tx_nf.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the quote and then shows its report. All checks come before any write, so a refused
    ''' save leaves the database untouched.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' A count of one or less means the grid holds only its blank entry row, which the loops
        ' below always leave out by stopping at RowCount - 2.
        If DataGridView2.Rows.Count <= 1 Then
            MsgBox("la liste est vide..", MsgBoxStyle.Exclamation, "erreur")
            Exit Sub
        End If
        If ComboBox1.SelectedIndex = -1 Then
            MsgBox("séléctionnez un client ...!", MsgBoxStyle.Exclamation, "erreur")
            ComboBox1.Focus()
            Exit Sub
        End If
        ' When DevisExiste reports that this number and type are already stored, nothing is
        ' inserted, so one number cannot get a second header.
        If DevisExiste(Tx_nf.Text, "Devis") Then
            MsgBox("الكشف موجود", MsgBoxStyle.Exclamation, "erreur")
            Exit Sub
        End If
        ' Each real line needs a designation. The first empty one is selected and the save stops
        ' there.
        For i As Integer = 0 To DataGridView2.RowCount - 2
            If (DataGridView2.Rows(i).Cells(1).Value = Nothing) Then
                MsgBox("التفصيل في الصف  " & i + 1 & " غير معرف ", MsgBoxStyle.Exclamation, "erreur")
                DataGridView2.Rows(i).Cells(1).Selected = True
                DataGridView2.CurrentRow.Selected = False
                Exit Sub
            End If
        Next
        ' Locks the grid, number, date and save button once the checks pass. Bt_nouv is re-enabled
        ' so that the next quote can be started.
        DataGridView2.Enabled = False
        Tx_nf.Enabled = False
        DTP_DateF.Enabled = False
        Button1.Enabled = False
        Bt_nouv.Enabled = True
        Dim dataset As New DataSetDEvis
        Dim DAHD As New Facturation.DataSetDEvisTableAdapters.DDevisTableAdapter
        Dim DAH As New Facturation.DataSetDEvisTableAdapters.HDevisTableAdapter

        ' Writes the header. The HT and TVA totals go in as the label text, so the stored totals
        ' are whatever the labels show at this moment, as set by the last recalculation.
        DAH.Insert(Tx_nf.Text, DTP_DateF.Value.Date, ComboBox1.SelectedValue, Tx_observation.Text, Lb_sommeht.Text, Lb_sommetva.Text, "Devis", 0)

        ' Writes one detail row per grid line under the same quote number. The grid's columns 1,
        ' 5, 3, 4, 2 and 6 map to the adapter's arguments in that order, with 0 passed in the
        ' fifth position and the amount converted to Single.
        For i As Integer = 0 To DataGridView2.RowCount - 2
            DAHD.InsertQuery(Tx_nf.Text, DataGridView2.Rows(i).Cells(1).Value, DataGridView2.Rows(i).Cells(5).Value,
                         DataGridView2.Rows(i).Cells(3).Value, 0, DataGridView2.Rows(i).Cells(4).Value,
                         DataGridView2.Rows(i).Cells(2).Value, CSng(DataGridView2.Rows(i).Cells(6).Value), "Devis")
            ' Adds the same line to DataTable2, the in-memory table the report reads. Nothing in
            ' it comes back from the database.
            dataset.DataTable2.AddDataTable2Row(DataGridView2.Rows(i).Cells(1).Value, DataGridView2.Rows(i).Cells(3).Value, DataGridView2.Rows(i).Cells(5).Value, DataGridView2.Rows(i).Cells(4).Value, DataGridView2.Rows(i).Cells(6).Value, 0)
        Next
        ' DataTable1 holds the single report header: number, date, client name, TTC text,
        ' observation, and the company details from My.Settings.
        dataset.DataTable1.AddDataTable1Row(Tx_nf.Text, DTP_DateF.Value.Date, ComboBox1.Text,
                                           Lb_sommettc.Text, Tx_observation.Text, "", My.Settings.rs, My.Settings.Addresse & " " & My.Settings.Tel)
        Dim R As New Copie_de_CrystalReportDevis
        R.SetDataSource(dataset)
        Dim frm1 As New FormViewRD
        frm1.CrystalReportViewer1.ReportSource = R
        ' Sets the report parameter "ml" to the TTC amount in words. The converter class is chosen
        ' by the currency stored in My.Settings.currency, and the amount is first formatted to two
        ' decimals without digit grouping.
        If My.Settings.currency = "دينار" Then
            Dim x As New NumberToWords
            R.SetParameterValue("ml", x.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
        ElseIf My.Settings.currency = "جنيه" Then
            Dim x1 As New nbtolaterDj
            R.SetParameterValue("ml", x1.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
        ElseIf My.Settings.currency = "درهم" Then
            Dim x2 As New nbtolaterder
            R.SetParameterValue("ml", x2.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
        ElseIf My.Settings.currency = "ريـال" Then
            Dim x3 As New nbtolaterRial
            R.SetParameterValue("ml", x3.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
        Else
            ' Any other currency value leaves the amount-in-words parameter empty.
            R.SetParameterValue("ml", "")
        End If
        R.SetParameterValue("act", My.Settings.Activite)
        R.SetParameterValue("mtel", My.Settings.Tel)
        R.SetParameterValue("ad", My.Settings.Addresse)
        R.SetParameterValue("telc", "")

        ' The viewer is shown modally and disposed once it closes, so each click builds a fresh
        ' report.
        frm1.ShowDialog()
        frm1.Dispose()
    End Sub

    ''' <summary>
    ''' Prints the current grid without saving it. A line with no amount yet prints 0.
    ''' </summary>
    Private Sub Bt_ipm_Click(sender As System.Object, e As System.EventArgs) Handles Bt_ipm.Click
        Dim dataset As New DataSetDEvis
        Dim DAHD As New Facturation.DataSetDEvisTableAdapters.DDevisTableAdapter
        Dim DAH As New Facturation.DataSetDEvisTableAdapters.HDevisTableAdapter
        ' The report tables are rebuilt from the grid on every click, so the printout follows the
        ' grid's current content and totals. The blank entry row is left out, as in the save path.
        dataset.DataTable2.Clear()
        For i As Integer = 0 To DataGridView2.RowCount - 2
            dataset.DataTable2.AddDataTable2Row(DataGridView2.Rows(i).Cells(1).Value, DataGridView2.Rows(i).Cells(3).Value, DataGridView2.Rows(i).Cells(5).Value, DataGridView2.Rows(i).Cells(4).Value, CDbl(DataGridView2.Rows(i).Cells(6).Value), 0)
        Next
        dataset.DataTable1.Clear()
        dataset.DataTable1.AddDataTable1Row(Tx_nf.Text, DTP_DateF.Value.Date, ComboBox1.Text,
                                           Lb_sommettc.Text, Tx_observation.Text, "", My.Settings.rs, My.Settings.Addresse & " " & My.Settings.Tel)

        Dim R As New Copie_de_CrystalReportDevis
        R.SetDataSource(dataset)
        Dim frm1 As New FormViewRD
        frm1.CrystalReportViewer1.ReportSource = R
        If My.Settings.currency = "دينار" Then
            Dim x As New NumberToWords
            R.SetParameterValue("ml", x.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
        ElseIf My.Settings.currency = "جنيه" Then
            Dim x1 As New nbtolaterDj
            R.SetParameterValue("ml", x1.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
        ElseIf My.Settings.currency = "درهم" Then
            Dim x2 As New nbtolaterder
            R.SetParameterValue("ml", x2.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
        ElseIf My.Settings.currency = "ريـال" Then
            Dim x3 As New nbtolaterRial
            R.SetParameterValue("ml", x3.getWords(FormatNumber(Lb_sommettc.Text, 2, , , TriState.False)))
        Else
            R.SetParameterValue("ml", "")
        End If
        R.SetParameterValue("act", My.Settings.Activite)
        R.SetParameterValue("mtel", My.Settings.Tel)
        R.SetParameterValue("ad", My.Settings.Addresse)
        R.SetParameterValue("telc", "")
        frm1.ShowDialog()
        frm1.Dispose()


    End Sub
    ''' <summary>
    ''' Gathers column 1 of every saved detail row as suggestions for the designation cell. The
    ''' table is fetched again on each call.
    ''' </summary>
    Private Function autoComleteTb1() As AutoCompleteStringCollection 'AutoComplete TextBox
        Dim DataSetDEvis As New DataSetDEvis
        DataSetDEvis.DDevis.Clear()
        Dim autoComleteDataBase As New AutoCompleteStringCollection
        Dim DADDevis As New Facturation.DataSetDEvisTableAdapters.DDevisTableAdapter
        DADDevis.Fill(DataSetDEvis.DDevis)
        For i = 0 To DataSetDEvis.DDevis.Rows.Count - 1
            autoComleteDataBase.Add(Convert.ToString(DataSetDEvis.DDevis.Rows(i).Item(1)))
        Next
        Return autoComleteDataBase
    End Function
    ''' <summary>
    ''' Same as autoComleteTb1, but uses column 5 of the detail rows, the values offered in the unit
    ''' cell.
    ''' </summary>
    Private Function autoComleteTbU() As AutoCompleteStringCollection 'AutoComplete TextBox
        Dim DataSetDEvis As New DataSetDEvis
        DataSetDEvis.DDevis.Clear()
        Dim autoComleteDataBase As New AutoCompleteStringCollection
        Dim DADDevis As New Facturation.DataSetDEvisTableAdapters.DDevisTableAdapter
        DADDevis.Fill(DataSetDEvis.DDevis)
        For i = 0 To DataSetDEvis.DDevis.Rows.Count - 1
            autoComleteDataBase.Add(Convert.ToString(DataSetDEvis.DDevis.Rows(i).Item(5)))
        Next
        Return autoComleteDataBase
    End Function
    ''' <summary>
    ''' Attaches suggestions to the grid's text editor when editing starts. Column 1 gets the saved
    ''' designations and column 4 gets the saved units, and each is set only when that column's
    ''' header text matches the expected label.
    ''' </summary>
    Private Sub DataGridView2_EditingControlShowing(sender As Object, e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView2.EditingControlShowing
        If (DataGridView2.CurrentCell.ColumnIndex = 1) Then
            Dim cellvalue As String = DataGridView2.Columns.Item(1).HeaderText
            If cellvalue.Equals("التفصيل") Then
                Dim txtproduitd As TextBox = TryCast(e.Control, TextBox)
                If txtproduitd IsNot Nothing Then
                    txtproduitd.AutoCompleteMode = AutoCompleteMode.Suggest
                    txtproduitd.AutoCompleteSource = AutoCompleteSource.CustomSource
                    txtproduitd.AutoCompleteCustomSource = autoComleteTb1()
                End If
            End If
        End If
        If (DataGridView2.CurrentCell.ColumnIndex = 4) Then
            Dim cellvalue As String = DataGridView2.Columns.Item(4).HeaderText
            If cellvalue.Equals("الوحدة") Then
                Dim txtproduitd As TextBox = TryCast(e.Control, TextBox)
                If txtproduitd IsNot Nothing Then
                    txtproduitd.AutoCompleteMode = AutoCompleteMode.Suggest
                    txtproduitd.AutoCompleteSource = AutoCompleteSource.CustomSource
                    txtproduitd.AutoCompleteCustomSource = autoComleteTbU()
                End If
            End If
        End If
    End Sub

    Private Sub Bt_nc_Click(sender As System.Object, e As System.EventArgs) Handles Bt_nc.Click
        clientar.Show()
    End Sub

    ''' <summary>
    ''' Reloads a saved quote by the number typed in Tx_nf. The grid is cleared before the lookup,
    ''' so an unknown number leaves an empty grid while the other fields keep their old values.
    ''' </summary>
    Private Sub Bt_openFacture_Click(sender As System.Object, e As System.EventArgs) Handles Bt_openFacture.Click
        Dim dataset As New DataSetDEvis
        DataGridView2.Rows.Clear()
        Dim DAHD As New Facturation.DataSetDEvisTableAdapters.HDevisTableAdapter
        Dim DADD As New Facturation.DataSetDEvisTableAdapters.DDevisTableAdapter

        dataset.HDevis.Clear()
        ' FillBy filters by number and by the type "Devis". Only the first matching header is
        ' used.
        DAHD.FillBy(dataset.HDevis, Tx_nf.Text, "Devis")
        If dataset.HDevis.Rows.Count <> 0 Then

            ' Header columns 1 to 5 hold the date, client id, observation, HT and TVA. The client
            ' id selects the matching entry in ComboBox1.
            DTP_DateF.Value = CDate(dataset.HDevis.Rows(0).Item(1))
            ComboBox1.SelectedValue = dataset.HDevis.Rows(0).Item(2)
            Tx_observation.Text = CStr(dataset.HDevis.Rows(0).Item(3))

            Lb_sommeht.Text = FormatNumber(dataset.HDevis.Rows(0).Item(4))
            Lb_sommetva.Text = FormatNumber(dataset.HDevis.Rows(0).Item(5))
            ' TTC is rebuilt as the stored HT plus the stored TVA. Lb_sommetimbre is not changed
            ' here.
            Lb_sommettc.Text = FormatNumber(dataset.HDevis.Rows(0).Item(4) + dataset.HDevis.Rows(0).Item(5))

            dataset.DDevis.Clear()
            ' Lines come back in the adapter's order, and each is numbered from 1 in the first
            ' grid column.
            DADD.FillBy(dataset.DDevis, Tx_nf.Text, "Devis")
            For i As Integer = 0 To dataset.DDevis.Rows.Count - 1
                DataGridView2.Rows.Add(i + 1, dataset.DDevis.Rows(i).Item("Désignation"), dataset.DDevis.Rows(i).Item("tva"), dataset.DDevis.Rows(i).Item("Quantité"), dataset.DDevis.Rows(i).Item("Unité"), dataset.DDevis.Rows(i).Item("PrixU"), dataset.DDevis.Rows(i).Item("Montant"))

            Next
            ' Unlocks editing and printing for the loaded quote. Button1 and Tx_nf keep their
            ' current state, so saving again depends on what ran before.
            ComboBox1.Enabled = True
            DTP_DateF.Enabled = True
            DataGridView2.Enabled = True
            Bt_ipm.Enabled = True
            Bt_nouv.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Fills the client table that ComboBox1 draws its values from, then gives Tx_nf suggestions of
    ''' the existing quote numbers.
    ''' </summary>
    Private Sub DevisAr_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ClientTableAdapter.Fill(Me.DataSetDEvis.Client)
        Tx_nf.AutoCompleteCustomSource = autoComleteTb()
        Tx_nf.AutoCompleteMode = AutoCompleteMode.Suggest
        Tx_nf.AutoCompleteSource = AutoCompleteSource.CustomSource
    End Sub

    ''' <summary>
    ''' Reloads the client list each time the pointer rests on ComboBox1, so clients added through
    ''' clientar become available. Clearing the bound table loses the selection, so the selection is
    ''' saved first and put back.
    ''' </summary>
    Private Sub ComboBox1_MouseHover(sender As System.Object, e As System.EventArgs) Handles ComboBox1.MouseHover
        Dim sel As Object = ComboBox1.SelectedValue
        Me.DataSetDEvis.Client.Clear()
        Me.ClientTableAdapter.Fill(Me.DataSetDEvis.Client)
        If sel IsNot Nothing Then ComboBox1.SelectedValue = sel
    End Sub

    ''' <summary>
    ''' Editing column 2, 3 or 5 recomputes that row's amount and all the totals through identical
    ''' blocks. Editing column 1 checks the designation for duplicates.
    ''' </summary>
    Private Sub DataGridView2_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEndEdit
        If (e.ColumnIndex = 2) Then
            Dim st, sp As Double
            st = 0
            sp = 0
            Try
                ' When both price and quantity are empty, the amount is 0. When only one is empty,
                ' its Nothing converts to 0, so the amount is 0 too.
                If ((DataGridView2.Rows(e.RowIndex).Cells(5).Value = Nothing) And (DataGridView2.Rows(e.RowIndex).Cells(3).Value = Nothing)) Then
                    st = 0
                    sp = 0
                Else
                    st = DataGridView2.Rows(e.RowIndex).Cells(5).Value
                    sp = DataGridView2.Rows(e.RowIndex).Cells(3).Value
                End If
                ' Amount = unit price × quantity. A price of 250 and a quantity of 4 gives 1000,
                ' and if column 2 is true and My.Settings.tva is 0.19, that row adds 190 to TVA.
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = (st * sp)

                som = 0
                somtva = 0
                ' The loop covers every row, including the blank entry row. Its empty cells give
                ' False and 0, so that row adds nothing.
                For i = 0 To DataGridView2.Rows.Count - 1
                    If (DataGridView2.Rows(i).Cells(2).Value) Then
                        somtva = somtva + DataGridView2.Rows(i).Cells(6).Value * My.Settings.tva
                    End If
                    som += DataGridView2.Rows(i).Cells(6).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)

                Dim sommettc, sommetimbre As Double
                sommettc = som + somtva
                sommetimbre = 0
                Lb_sommetimbre.Text = FormatNumber(sommetimbre)
                ' The stamp amount is always 0 here, so TTC equals HT plus TVA. Continuing the
                ' example above, that is 1190.
                Lb_sommettc.Text = FormatNumber(sommetimbre + sommettc)


            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(6, e.RowIndex))
            End Try

        End If
        If (e.ColumnIndex = 5) Then
            Dim st, sp As Double
            st = 0
            sp = 0
            Try
                If ((DataGridView2.Rows(e.RowIndex).Cells(5).Value = Nothing) And (DataGridView2.Rows(e.RowIndex).Cells(3).Value = Nothing)) Then
                    st = 0
                    sp = 0
                Else
                    st = DataGridView2.Rows(e.RowIndex).Cells(5).Value
                    sp = DataGridView2.Rows(e.RowIndex).Cells(3).Value
                End If
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = (st * sp)

                som = 0
                somtva = 0
                For i = 0 To DataGridView2.Rows.Count - 1
                    If (DataGridView2.Rows(i).Cells(2).Value) Then
                        somtva = somtva + DataGridView2.Rows(i).Cells(6).Value * My.Settings.tva
                    End If
                    som += DataGridView2.Rows(i).Cells(6).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)

                Dim sommettc, sommetimbre As Double
                sommettc = som + somtva
                sommetimbre = 0
                Lb_sommetimbre.Text = FormatNumber(sommetimbre)
                Lb_sommettc.Text = FormatNumber(sommetimbre + sommettc)


            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(6, e.RowIndex))
            End Try

        End If
        If (e.ColumnIndex = 3) Then
            Dim st, sp As Double
            st = 0
            sp = 0
            Try
                If ((DataGridView2.Rows(e.RowIndex).Cells(5).Value = Nothing) And (DataGridView2.Rows(e.RowIndex).Cells(3).Value = Nothing)) Then
                    st = 0
                    sp = 0
                Else
                    st = DataGridView2.Rows(e.RowIndex).Cells(5).Value
                    sp = DataGridView2.Rows(e.RowIndex).Cells(3).Value
                End If
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = (st * sp)

                som = 0
                somtva = 0
                For i = 0 To DataGridView2.Rows.Count - 1
                    If (DataGridView2.Rows(i).Cells(2).Value) Then
                        somtva = somtva + DataGridView2.Rows(i).Cells(6).Value * My.Settings.tva
                    End If
                    som += DataGridView2.Rows(i).Cells(6).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)

                Dim sommettc, sommetimbre As Double
                sommettc = som + somtva
                sommetimbre = 0
                Lb_sommetimbre.Text = FormatNumber(sommetimbre)
                Lb_sommettc.Text = FormatNumber(sommetimbre + sommettc)


            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(6, e.RowIndex))
            End Try

        End If
        ' A designation already present on another row is cleared from the edited row, and an
        ' alert is shown for each match found.
        If e.ColumnIndex = 1 Then
            For i As Integer = 0 To DataGridView2.Rows.Count - 1
                If i <> e.RowIndex Then
                    If (DataGridView2.Rows(i).Cells(1).Value = DataGridView2.Rows(e.RowIndex).Cells(1).Value) Then
                        DataGridView2.Rows(e.RowIndex).Cells(1).Value = ""
                        MsgBox("هناك عنصر مكرر ....", MsgBoxStyle.Critical, "erreur")
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Entering the amount cell recomputes it from price and quantity and refreshes som, somtva and
    ''' the four labels. The catch blocks in CellEndEdit also call this directly to redo the totals
    ''' after zeroing a row.
    ''' </summary>
    Private Sub DataGridView2_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEnter
        If e.ColumnIndex = 6 Then
            Try
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = (DataGridView2.Rows(e.RowIndex).Cells(5).Value) * (DataGridView2.Rows(e.RowIndex).Cells(3).Value)

                som = 0
                somtva = 0
                For i = 0 To DataGridView2.Rows.Count - 1
                    If (DataGridView2.Rows(i).Cells(2).Value) Then
                        somtva = somtva + DataGridView2.Rows(i).Cells(6).Value * My.Settings.tva
                    End If
                    som += DataGridView2.Rows(i).Cells(6).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)

                Dim sommettc, sommetimbre As Double
                sommettc = som + somtva
                sommetimbre = 0
                Lb_sommetimbre.Text = FormatNumber(sommetimbre)
                Lb_sommettc.Text = FormatNumber(sommetimbre + sommettc)


            Catch ex As Exception
                ' On a failed conversion, only price and quantity are zeroed here. The totals are
                ' not rebuilt, so they stay as they were until the next recalculation.
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
            End Try
        End If
    End Sub
End Class
