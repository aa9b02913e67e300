' Builds and edits quotes held in the HDevis header table and the DDevis line table, shows them in
' a grid, and prints them through a Crystal report. Bt_nouv_Click clears the form and asks incrND
' for the next quote number. The grid handlers recompute each line amount and the HT, TVA and TTC
' labels into the shared fields som and somtva. Button1_Click checks the form, writes the header
' and the lines, then fills an in-memory DataSetDEvis for the report. Bt_ipm_Click prints the same
' report without saving, and Bt_openFacture_Click loads a stored quote back into the grid.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class Crierundevis
    ''' <summary>
    ''' Kept for the whole form so both print paths can use NbEnLettres for the report's "ml"
    ''' parameter.
    ''' </summary>
    Private toLeter As NBToLetter = New NBToLetter
    ''' <summary>
    ''' Running totals of line amounts (som) and of their TVA (somtva). Each grid handler sets them
    ''' back to 0 and sums all rows again, so they never carry over from one edit to the next.
    ''' </summary>
    Dim som As Double = 0
    Dim somtva As Double = 0
    ''' <summary>
    ''' Returns the next quote number for the current year as a zero-padded counter, a "/" and the
    ''' year. The incoming ID only matters when no branch below assigns it. It scans every HDevis
    ''' row of type "Devis" dated to this year and keeps the largest counter. With a highest counter
    ''' of 12 the result is "013/" and the year; with none found it is "001/" and the year.
    ''' </summary>
    Public Function incrND(ByVal ID As String) As String
        Dim DS As DataSetDEvis = New DataSetDEvis()
        Dim Adapter1 As DataSetDEvisTableAdapters.HDevisTableAdapter = New DataSetDEvisTableAdapters.HDevisTableAdapter()
        DS.HDevis.Clear()
        ' Reads the whole HDevis table, so the cost grows with every stored quote and invoice.
        Adapter1.Fill(DS.HDevis)
        Dim Xb As Integer = 0
        Dim ligne As String = Nothing
        Dim disp As Boolean = False
        If (DS.HDevis.Rows.Count = 0) Then
            ligne = "0"
            ID = "00" & Val(ligne + 1).ToString & "/" & Now.Year
        Else
            For i = 0 To DS.HDevis.Rows.Count - 1 Step 1
                ' A number typed without "/" has an empty year part, so it never counts.
                If (DS.HDevis.Rows(i)("Type").ToString = "Devis" And Val(Split(DS.HDevis.Rows(i).Item(0) & "/", "/")(1)) = Now.Year) Then
                    disp = True
                    ' The counter is the text before the first "/" in the "id" column, read with
                    ' Val, so non-digit text counts as 0.
                    If (Xb < Val(Split(DS.HDevis.Rows(i).Item("id"), "/")(0))) Then
                        Xb = Val(Split(DS.HDevis.Rows(i).Item("id"), "/")(0))
                    End If
                End If
            Next
            ' No quote this year: numbering starts again at 001.
            If (disp = False) Then
                ligne = "0"
                ID = "00" & Val(ligne + 1).ToString & "/" & Now.Year
            Else
                ligne = Xb.ToString
                ' Padding brings the new number to three digits: 8 becomes "009", 9 becomes "010",
                ' 99 becomes "100". Above 998 the number simply grows longer.
                If (Val(ligne) > 0 And Val(ligne) < 9) Then
                    ' ligne is a string here; the + 1 turns it into a number, so "8" + 1 gives 9
                    ' rather than text.
                    ID = "00" & Val(ligne + 1).ToString & "/" & Now.Year
                ElseIf (Val(ligne) >= 9 And Val(ligne) < 99) Then
                    ID = "0" & Val(ligne + 1).ToString & "/" & Now.Year
                ElseIf (Val(ligne) >= 99) Then
                    ID = Val(ligne + 1).ToString & "/" & Now.Year
                End If
            End If
        End If
        Return (ID)
    End Function
    Private Sub Bt_nc_Click(sender As Object, e As EventArgs) Handles Bt_nc.Click
        ajouterncl.Show()
    End Sub

    ''' <summary>
    ''' Starts a blank quote: unlocks the inputs, empties the grid and totals, sets today's date and
    ''' fills in the next number from incrND.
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

        Dim ID As String = Nothing

        Tx_nf.Text = incrND(ID)
        Tx_nf.Enabled = True
    End Sub

    Private Sub ComboBox1_MouseHover(sender As Object, e As EventArgs) Handles ComboBox1.MouseHover
        Dim sel As Object = ComboBox1.SelectedValue
        ' Reloads clients on each hover so any added through the new-client form appear. Fill
        ' resets the binding, so the previous selection is saved before and restored after.
        Me.FacturationDataSet.Client.Clear()
        Me.ClientTableAdapter.Fill(Me.FacturationDataSet.Client)
        If sel IsNot Nothing Then ComboBox1.SelectedValue = sel
    End Sub

    ''' <summary>
    ''' Columns 2 (TVA check), 5 (unit price) and 3 (quantity) run the same recalculation; column 1
    ''' (designation) runs a duplicate check. Example with a tva setting of 0.19: quantity 3 and
    ''' price 10 give a Montant of 30; if TVA is checked the TVA label gets 5.70 and the TTC label
    ''' 35.70.
    ''' </summary>
    Private Sub DataGridView2_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellEndEdit
        If e.ColumnIndex = 2 Then
            Dim HT As Double = 0
            Dim PU As Double = 0
            Dim Mtc As Double = 0
            Dim Mtva As Double = 0
            Try
                ' With both cells empty the line is 0. A non-numeric entry makes CDbl throw and
                ' lands in the Catch.
                If DataGridView2.Rows(e.RowIndex).Cells(5).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(3).Value = Nothing Then
                    PU = 0 : HT = 0
                Else
                    PU = CDbl(DataGridView2.Rows(e.RowIndex).Cells(5).Value)
                    HT = CDbl(DataGridView2.Rows(e.RowIndex).Cells(3).Value)
                End If
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = PU * HT
                som = 0
                somtva = 0
                ' Every row is summed, including the empty entry row, whose blank cells count as 0
                ' and whose unset check box counts as unchecked.
                For i = 0 To DataGridView2.Rows.Count - 1
                    If DataGridView2.Rows(i).Cells(2).Value Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(6).Value * My.Settings.tva)
                    End If
                    som = som + DataGridView2.Rows(i).Cells(6).Value
                Next
                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)
                Mtva = som + somtva
                ' No stamp duty is added, so the stamp label always shows 0.00 and TTC equals HT
                ' plus TVA.
                Mtc = 0.0
                Lb_sommetimbre.Text = FormatNumber(Mtc)
                Lb_sommettc.Text = FormatNumber(Mtc + Mtva)
            Catch ex As Exception
                ' On bad input both price and quantity become 0, then CellEnter on column 6
                ' recomputes the row and the totals with those zeros.
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0 : DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(6, e.RowIndex))
            End Try

        End If
        If e.ColumnIndex = 5 Then
            Dim HT As Double = 0
            Dim PU As Double = 0
            Dim Mtc As Double = 0
            Dim Mtva As Double = 0
            Try
                If DataGridView2.Rows(e.RowIndex).Cells(5).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(3).Value = Nothing Then
                    PU = 0 : HT = 0
                Else
                    PU = CDbl(DataGridView2.Rows(e.RowIndex).Cells(5).Value)
                    HT = CDbl(DataGridView2.Rows(e.RowIndex).Cells(3).Value)
                End If
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = PU * HT
                som = 0
                somtva = 0
                For i = 0 To DataGridView2.Rows.Count - 1
                    If DataGridView2.Rows(i).Cells(2).Value Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(6).Value * My.Settings.tva)
                    End If
                    som = som + DataGridView2.Rows(i).Cells(6).Value
                Next
                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)
                Mtva = som + somtva
                Mtc = 0.0
                Lb_sommetimbre.Text = FormatNumber(Mtc)
                Lb_sommettc.Text = FormatNumber(Mtc + Mtva)
            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0 : DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(6, e.RowIndex))
            End Try
        End If
        If e.ColumnIndex = 3 Then
            Dim HT As Double = 0
            Dim PU As Double = 0
            Dim Mtc As Double = 0
            Dim Mtva As Double = 0
            Try
                If DataGridView2.Rows(e.RowIndex).Cells(5).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(3).Value = Nothing Then
                    PU = 0 : HT = 0
                Else
                    PU = CDbl(DataGridView2.Rows(e.RowIndex).Cells(5).Value)
                    HT = CDbl(DataGridView2.Rows(e.RowIndex).Cells(3).Value)
                End If
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = PU * HT
                som = 0
                somtva = 0
                For i = 0 To DataGridView2.Rows.Count - 1
                    If DataGridView2.Rows(i).Cells(2).Value Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(6).Value * My.Settings.tva)
                    End If
                    som = som + DataGridView2.Rows(i).Cells(6).Value
                Next
                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)
                Mtva = som + somtva
                Mtc = 0.0
                Lb_sommetimbre.Text = FormatNumber(Mtc)
                Lb_sommettc.Text = FormatNumber(Mtc + Mtva)
            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0 : DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(6, e.RowIndex))
            End Try
        End If
        If e.ColumnIndex = 1 Then

            For i = 0 To DataGridView2.Rows.Count - 1 Step 1
                If i <> e.RowIndex Then
                    ' Each other row is compared with the edited designation. On a match the
                    ' edited cell is emptied, so one designation can appear only once.
                    If (DataGridView2.Rows(i).Cells(1).Value = DataGridView2.Rows(e.RowIndex).Cells(1).Value) Then
                        DataGridView2.Rows(e.RowIndex).Cells(1).Value = ""
                        MsgBox("un item est dubliqué....", MsgBoxStyle.Critical, "erreur")
                    End If
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Recomputes the line amount as unit price times quantity whenever column 6 gains focus, and
    ''' also when called directly from CellEndEdit after bad input. The totals are then rebuilt the
    ''' same way as there.
    ''' </summary>
    Private Sub DataGridView2_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellEnter
        If e.ColumnIndex = 6 Then
            Try


                DataGridView2.Rows(e.RowIndex).Cells(6).Value = (DataGridView2.Rows(e.RowIndex).Cells(5).Value) * (DataGridView2.Rows(e.RowIndex).Cells(3).Value)

                Dim som1 As Double = 0
                Dim som2 As Double = 0
                som = 0
                somtva = 0
                For i = 0 To DataGridView2.Rows.Count - 1
                    If DataGridView2.Rows(i).Cells(2).Value Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(6).Value * My.Settings.tva)
                    End If
                    som = som + DataGridView2.Rows(i).Cells(6).Value
                Next
                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)
                som1 = som + somtva
                som2 = 0.0
                Lb_sommetimbre.Text = FormatNumber(som2)
                Lb_sommettc.Text = FormatNumber(som2 + som1)
            Catch ex As Exception
                ' Only price and quantity are reset here. The totals are not recomputed until the
                ' next edit.
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0 : DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
            End Try

        End If
    End Sub

    Private Sub DataGridView2_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView2.EditingControlShowing
        ' The header text must match exactly, so renaming a column switches off its suggestions.
        If DataGridView2.CurrentCell.ColumnIndex = 1 Then
            Dim hdCellName As String = DataGridView2.Columns(1).HeaderText
            If hdCellName.Equals("Désignation") Then
                Dim tb1 As TextBox = TryCast(e.Control, TextBox)
                If tb1 IsNot Nothing Then
                    tb1.AutoCompleteMode = AutoCompleteMode.Suggest
                    tb1.AutoCompleteSource = AutoCompleteSource.CustomSource
                    ' Suggestions come from every designation ever saved in DDevis, read again
                    ' from the database each time a cell is edited.
                    tb1.AutoCompleteCustomSource = autoComleteTb1()
                End If
            End If
        End If
        If DataGridView2.CurrentCell.ColumnIndex = 4 Then
            Dim hdCellName As String = DataGridView2.Columns(4).HeaderText
            If hdCellName.Equals("Unité") Then
                Dim tb1 As TextBox = TryCast(e.Control, TextBox)
                If tb1 IsNot Nothing Then
                    tb1.AutoCompleteMode = AutoCompleteMode.Suggest
                    tb1.AutoCompleteSource = AutoCompleteSource.CustomSource
                    ' Units are suggested from the sixth DDevis column, again re-read on each
                    ' edit.
                    tb1.AutoCompleteCustomSource = autoComleteTbU()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Focus on the grid is what enables saving and printing, including after a stored quote is
    ''' loaded.
    ''' </summary>
    Private Sub DataGridView2_GotFocus(sender As Object, e As EventArgs) Handles DataGridView2.GotFocus
        Button1.Enabled = True
        Bt_ipm.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the quote and then shows it printed. Each check below stops the save with a message,
    ''' in order: grid empty, no client, DevisExiste true for this number, a line without
    ''' designation.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' One row or fewer counts as empty. The loops below stop at RowCount - 2, leaving out the
        ' last grid row, which is the blank entry row when adding rows is allowed.
        If DataGridView2.Rows.Count <= 1 Then
            MsgBox("la liste est vide..", MsgBoxStyle.Exclamation, "erreur")
            Return
        End If

        If (ComboBox1.SelectedIndex = -1) Then
            MsgBox("séléctionnez un client ...!", MsgBoxStyle.Exclamation, "erreur")
            ComboBox1.Focus()
            Return
        End If

        If DevisExiste(Tx_nf.Text, "Devis") Then
            MsgBox("le devis existe déjà....", MsgBoxStyle.Exclamation, "erreur")
            Return
        End If

        For I = 0 To DataGridView2.RowCount - 2 Step 1
            If (DataGridView2.Rows(I).Cells(1).Value = Nothing) Then
                MsgBox("la designation a la ligne " & I + 1 & " n'est pas spécifier ...!", MsgBoxStyle.Exclamation, "erreur")
                DataGridView2.Rows(I).Cells(1).Selected = True
                DataGridView2.CurrentRow.Selected = False
                Return
            End If
        Next


        ' Inputs are locked before the inserts, so the saved quote cannot be changed on screen;
        ' Bt_nouv is enabled to start the next one.
        DataGridView2.Enabled = False
        Tx_nf.Enabled = False
        DTP_DateF.Enabled = False
        Button1.Enabled = False
        Bt_nouv.Enabled = True

        Dim DS As DataSetDEvis = New DataSetDEvis()
        Dim Adapterdd As DataSetDEvisTableAdapters.DDevisTableAdapter = New DataSetDEvisTableAdapters.DDevisTableAdapter()
        Dim Adapterhd As DataSetDEvisTableAdapters.HDevisTableAdapter = New DataSetDEvisTableAdapters.HDevisTableAdapter()

        ' The header stores HT and TVA parsed back from the label text in the current culture,
        ' type "Devis" and 0 in the last field. TTC is not stored and is rebuilt as HT plus TVA on
        ' load.
        Adapterhd.Insert(Tx_nf.Text, CDate(DTP_DateF.Value.Date), ComboBox1.SelectedValue, Tx_observation.Text, CSng(Lb_sommeht.Text), Lb_sommetva.Text, "Devis", 0)

        For I = 0 To DataGridView2.RowCount - 2 Step 1
            ' Each line goes to the database and also into DataTable2 of the local DataSet, which
            ' feeds the report only.
            Adapterdd.InsertQuery(Tx_nf.Text, DataGridView2.Rows(I).Cells(1).Value, DataGridView2.Rows(I).Cells(5).Value, DataGridView2.Rows(I).Cells(3).Value, 0, DataGridView2.Rows(I).Cells(4).Value, CBool(DataGridView2.Rows(I).Cells(2).Value), CDbl(DataGridView2.Rows(I).Cells(6).Value), "Devis")
            DS.DataTable2.AddDataTable2Row(DataGridView2.Rows(I).Cells(1).Value, DataGridView2.Rows(I).Cells(3).Value, DataGridView2.Rows(I).Cells(5).Value, DataGridView2.Rows(I).Cells(4).Value, DataGridView2.Rows(I).Cells(6).Value, 0)
        Next
        ' One DataTable1 row carries the header fields for the report, with the TTC label text and
        ' the company name, address and phone from settings.
        DS.DataTable1.AddDataTable1Row(Tx_nf.Text, DTP_DateF.Value.Date, ComboBox1.Text, Lb_sommettc.Text, Tx_observation.Text, "", My.Settings.rs, My.Settings.Addresse & " " & My.Settings.Tel)

        Dim report = New CrystalReportDevis
        report.SetDataSource(DS)

        Dim view = New FormViewRD

        view.CrystalReportViewer1.ReportSource = report
        ' The TTC label text is passed to NbEnLettres as it stands, formatting included, with the
        ' currency settings and 2.
        report.SetParameterValue("ml", toLeter.NbEnLettres(Lb_sommettc.Text.ToString, My.Settings.currency, My.Settings.curencyc, 2))
        report.SetParameterValue("telc", "")
        report.SetParameterValue("mtel", My.Settings.Tel)
        report.SetParameterValue("act", My.Settings.Activite)
        report.SetParameterValue("ad", My.Settings.Addresse)
        view.ShowDialog()
        view.Dispose()
        Return
    End Sub
    ''' <summary>
    ''' Lists the numbers (first column) of every HDevis row that FillBy1 returns for type "Devis",
    ''' used as suggestions in the number box.
    ''' </summary>
    Private Function autoComleteTb() As System.Windows.Forms.AutoCompleteStringCollection
        Dim DS As DataSetDEvis = New DataSetDEvis()
        DS.HDevis.Clear()
        Dim sac As System.Windows.Forms.AutoCompleteStringCollection = New System.Windows.Forms.AutoCompleteStringCollection()

        Dim Adapter1 As DataSetDEvisTableAdapters.HDevisTableAdapter = New DataSetDEvisTableAdapters.HDevisTableAdapter()
        Adapter1.FillBy1(DS.HDevis, "Devis")
        For i = 0 To DS.HDevis.Rows.Count - 1 Step 1
            sac.Add(Convert.ToString(DS.HDevis.Rows(i)(0)))
        Next
        Return sac
    End Function
    ''' <summary>
    ''' Collects the designation column of all DDevis rows, duplicates included, for the column 1
    ''' editor.
    ''' </summary>
    Private Function autoComleteTb1() As System.Windows.Forms.AutoCompleteStringCollection
        Dim DS As DataSetDEvis = New DataSetDEvis()
        DS.DDevis.Clear()
        Dim sac As System.Windows.Forms.AutoCompleteStringCollection = New System.Windows.Forms.AutoCompleteStringCollection()

        Dim Adapter1 As DataSetDEvisTableAdapters.DDevisTableAdapter = New DataSetDEvisTableAdapters.DDevisTableAdapter()
        Adapter1.Fill(DS.DDevis)
        For i = 0 To DS.DDevis.Rows.Count - 1 Step 1
            sac.Add(Convert.ToString(DS.DDevis.Rows(i)(1)))
        Next
        Return sac
    End Function
    Private Function autoComleteTbU() As System.Windows.Forms.AutoCompleteStringCollection
        Dim DS As DataSetDEvis = New DataSetDEvis()
        DS.DDevis.Clear()
        Dim sac As System.Windows.Forms.AutoCompleteStringCollection = New System.Windows.Forms.AutoCompleteStringCollection()

        Dim Adapter1 As DataSetDEvisTableAdapters.DDevisTableAdapter = New DataSetDEvisTableAdapters.DDevisTableAdapter()
        Adapter1.Fill(DS.DDevis)
        For i = 0 To DS.DDevis.Rows.Count - 1 Step 1
            sac.Add(Convert.ToString(DS.DDevis.Rows(i)(5)))
        Next
        Return sac
    End Function



    ''' <summary>
    ''' Loads the client list for ComboBox1 and sets the number box to suggest stored quote numbers,
    ''' read once at load.
    ''' </summary>
    Private Sub Crierundevis_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.ClientTableAdapter.Fill(Me.FacturationDataSet.Client)
        Tx_nf.AutoCompleteCustomSource = autoComleteTb()
        Tx_nf.AutoCompleteMode = AutoCompleteMode.Suggest
        Tx_nf.AutoCompleteSource = AutoCompleteSource.CustomSource
    End Sub

    ''' <summary>
    ''' Prints the grid as it is without writing anything, so a quote can be previewed before
    ''' saving.
    ''' </summary>
    Private Sub Bt_ipm_Click(sender As Object, e As EventArgs) Handles Bt_ipm.Click

        Dim DS As DataSetDEvis = New DataSetDEvis()
        Dim Adapterdd As DataSetDEvisTableAdapters.DDevisTableAdapter = New DataSetDEvisTableAdapters.DDevisTableAdapter()
        Dim Adapterhd As DataSetDEvisTableAdapters.HDevisTableAdapter = New DataSetDEvisTableAdapters.HDevisTableAdapter()


        ' Prints the grid as it stands, saved or not. A row with no Montant yet prints 0.
        For I = 0 To DataGridView2.RowCount - 2 Step 1
            DS.DataTable2.AddDataTable2Row(DataGridView2.Rows(I).Cells(1).Value, DataGridView2.Rows(I).Cells(3).Value, DataGridView2.Rows(I).Cells(5).Value, DataGridView2.Rows(I).Cells(4).Value, CDbl(DataGridView2.Rows(I).Cells(6).Value), 0)
        Next
        DS.DataTable1.AddDataTable1Row(Tx_nf.Text, DTP_DateF.Value.Date, ComboBox1.Text, Lb_sommettc.Text, Tx_observation.Text, "", My.Settings.rs, My.Settings.Addresse & " " & My.Settings.Tel)

        Dim report = New CrystalReportDevis
        report.SetDataSource(DS)

        Dim view = New FormViewRD

        view.CrystalReportViewer1.ReportSource = report
        ' FormatNumber with TriState.False for grouping keeps two decimals and removes group
        ' separators before NbEnLettres reads it; in an en-US culture "1,234.50" becomes
        ' "1234.50".
        report.SetParameterValue("ml", toLeter.NbEnLettres(FormatNumber(Lb_sommettc.Text.ToString, 2, , , TriState.False), My.Settings.currency, My.Settings.curencyc, 2))

        report.SetParameterValue("telc", "")
        report.SetParameterValue("mtel", My.Settings.Tel)
        report.SetParameterValue("act", My.Settings.Activite)
        report.SetParameterValue("ad", My.Settings.Addresse)
        view.ShowDialog()
        view.Dispose()
        Return
    End Sub

 
    ''' <summary>
    ''' Loads the quote whose number is in Tx_nf. The grid is emptied first, so an unknown number
    ''' leaves an empty grid while the other fields keep their previous values.
    ''' </summary>
    Private Sub Bt_openFacture_Click(sender As Object, e As EventArgs) Handles Bt_openFacture.Click
        Dim DS As DataSetDEvis = New DataSetDEvis()
        DataGridView2.Rows.Clear()

        Dim Adapterhd As DataSetDEvisTableAdapters.HDevisTableAdapter = New DataSetDEvisTableAdapters.HDevisTableAdapter()
        Dim Adapterdd As DataSetDEvisTableAdapters.DDevisTableAdapter = New DataSetDEvisTableAdapters.DDevisTableAdapter()


        DS.HDevis.Clear()
        Adapterhd.FillBy(DS.HDevis, Tx_nf.Text, "Devis")

        If (DS.HDevis.Rows.Count = 0) Then
            Return
        End If

        ' Header columns by position: 1 date, 2 client id, 3 observation, 4 HT, 5 TVA.
        DTP_DateF.Value = DS.HDevis.Rows(0)(1)
        ComboBox1.SelectedValue = DS.HDevis.Rows(0)(2)
        Tx_observation.Text = DS.HDevis.Rows(0)(3)
        Lb_sommeht.Text = FormatNumber(DS.HDevis.Rows(0)(4))
        Lb_sommetva.Text = FormatNumber(DS.HDevis.Rows(0)(5))
        ' TTC is HT plus TVA, matching the zero stamp used when editing.
        Lb_sommettc.Text = FormatNumber(DS.HDevis.Rows(0)(4) + DS.HDevis.Rows(0)(5))

        DS.DDevis.Clear()
        Adapterdd.FillBy(DS.DDevis, Tx_nf.Text, "Devis")

        For i = 0 To DS.DDevis.Rows.Count - 1 Step 1
            ' Lines are read by column name and placed in grid order: row number, designation, TVA
            ' flag, quantity, unit, unit price, amount.
            DataGridView2.Rows.Add(i + 1, DS.DDevis.Rows(i)("Désignation"), DS.DDevis.Rows(i)("tva"), DS.DDevis.Rows(i)("Quantité"), DS.DDevis.Rows(i)("Unité"), DS.DDevis.Rows(i)("PrixU"), DS.DDevis.Rows(i)("Montant"))
        Next

        ' The save button is not enabled here; it is enabled again when the grid gains focus.
        ComboBox1.Enabled = True
        DTP_DateF.Enabled = True
        DataGridView2.Enabled = True
        Bt_ipm.Enabled = True
        Bt_nouv.Enabled = True

    End Sub

    Private Sub Tx_nf_KeyDown(sender As Object, e As KeyEventArgs) Handles Tx_nf.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the number box opens the quote with that number. Nothing is passed for both
            ' arguments, which the handler does not read.
            Bt_openFacture_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

    End Sub
End Class
