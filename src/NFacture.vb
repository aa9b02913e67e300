''' <summary>
''' Runs an invoice entry form. Grid lines hold a designation, TVA flag and rate, tax flag and rate,
''' Qte, Unité, PU and Montant. Edits to these lines recompute the HT, TVA, extra-tax, stamp and TTC
''' labels. Saving writes one Factures row and one DFactures row per entered line; a lookup reloads
''' a stored invoice by its number into the same controls. incrNF proposes the next number at load
''' and when a new invoice is started. A chain of timers cycles the embedded browser through a fixed
''' list of pages, each tick disabling its own timer and enabling the next.
''' </summary>
Public Class NFacture
    ''' <summary>
    ''' Running HT total: the sum of column 9 (Montant) over all grid rows, rebuilt from zero by
    ''' each recompute handler.
    ''' </summary>
    Dim som As Double = 0
    ''' <summary>
    ''' Running TVA total, reset to zero at the start of each recompute and filled by the per-row
    ''' TVA rule.
    ''' </summary>
    Dim somtva As Double = 0
    ''' <summary>
    ''' Running extra-tax total, reset with somtva and filled per row from Qte, rate and the Unité
    ''' factor; the recompute adds it into the TTC base.
    ''' </summary>
    Dim somtax As Double = 0

    ''' <summary>
    ''' Builds the suggestion list for the invoice-number box from the first column of every stored
    ''' Factures row; an empty table yields an empty list, and repeated values are added as they
    ''' come.
    ''' </summary>
    Private Function autoComleteNFacture() As AutoCompleteStringCollection
        Dim items As New FacturationDataSet
        Dim adapter As New FacturationDataSetTableAdapters.FacturesTableAdapter
        adapter.Fill(items.Factures)
        Dim list As New AutoCompleteStringCollection
        Dim i As Integer
        For i = 0 To items.Factures.Rows.Count - 1
            list.Add(Convert.ToString(items.Factures.Rows(i).Item(0)))
        Next
        Return list
    End Function


    ''' <summary>
    ''' Proposes the next number as a zero-padded counter, "/" and the current year, counting only
    ''' this year's invoices; the passed ID is only overwritten, and both callers pass Nothing.
    ''' </summary>
    Public Function incrNF(ByVal ID As String) As String 'fonction d'auto incrémentation
        Dim ds As New FacturationDataSet
        Dim ad As New FacturationDataSetTableAdapters.FacturesTableAdapter

        ds.Factures.Clear()

        ad.Fill(ds.Factures)

        ' max1 keeps the greatest counter part seen among this year's invoices; test records
        ' whether any row of this year was found.
        Dim max1 As Integer = 0 'je declare une variable max
        Dim old As String = Nothing
        Dim test As Boolean = False
        ' With no stored invoice at all, old "0" plus 1 gives 1, so the result is "001/" followed
        ' by the current year.
        If ds.Factures.Rows.Count = 0 Then 'si n'est pas definie 
            old = "0"
            ID = "00" & Val(old + 1).ToString & "/" & Now.Year
        Else
            ' Scans every stored invoice; rows from other years are ignored, so the counter
            ' restarts each year.
            For i As Integer = 0 To ds.Factures.Rows.Count - 1 'on fait une boucle sur tous les elements
                ' The year part is compared numerically with Now.Year. A number typed without "/"
                ' has an empty year part, so it never counts.
                If Val(Split(ds.Factures.Rows(i).Item(0) & "/", "/")(1)) = Now.Year Then
                    test = True
                    ' Val reads the leading digits of the part before "/", so "012/…" gives 12 and
                    ' text it cannot read gives 0.
                    If max1 < Val(Split(ds.Factures.Rows(i).Item("id"), "/")(0)) Then
                        max1 = Val(Split(ds.Factures.Rows(i).Item("id"), "/")(0))
                    End If

                End If
            Next
            ' Rows exist but none is from this year, so numbering starts again at 001.
            If test = False Then ' ou si c'est False c'est a dire a une nouvelle annee 
                old = "0"
                ID = "00" & Val(old + 1).ToString & "/" & Now.Year
            Else
                ' Pads the next counter to three digits for the common ranges: a max of 5 gives
                ' "006", 9 gives "010", 12 gives "013", and 99 or more gives "100" and upward with
                ' no padding.
                old = max1.ToString 'si max est defini 
                If Val(old) > 0 And Val(old) < 9 Then 'on ajoute 0 devant le chiffre 
                    ID = "00" & Val(old + 1).ToString & "/" & Now.Year ' et +1 pour l'incrémentation
                ElseIf Val(old) >= 9 And Val(old) < 99 Then
                    ID = "0" & Val(old + 1).ToString & "/" & Now.Year
                ElseIf Val(old) >= 99 Then
                    ID = Val(old + 1).ToString & "/" & Now.Year
                End If
            End If
        End If
        ' Callers put this value straight into Tx_nf, where the user may still overwrite it before
        ' saving.
        Return ID
    End Function
    'end fonction auto incrément

    Private Sub NFacture_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim ch As String = Nothing

        ' The proposed number is computed before the client table and suggestion lists are loaded;
        ' nothing below depends on it.
        Tx_nf.Text = incrNF(ch)

        ' Loads the client rows, which ComboBox1 reads its selection from; ComboBox1_MouseHover
        ' refills the same table later.
        Me.ClientTableAdapter.Fill(Me.FacturationDataSet.Client)
        ' Suggestions list existing numbers so a stored invoice can be typed and opened with Enter
        ' (see Tx_nf_KeyDown).
        Tx_nf.AutoCompleteCustomSource = autoComleteNFacture()
        Tx_nf.AutoCompleteMode = AutoCompleteMode.Suggest
        Tx_nf.AutoCompleteSource = AutoCompleteSource.CustomSource

        ' First page of the browser cycle; the timer handlers below move through the remaining
        ' pages.
        WebBrowser1.Navigate("http://ads-portal.example/Ads5.html")

        ' With script errors suppressed, errors raised by page scripts do not bring up dialogs
        ' over the form.
        WebBrowser1.ScriptErrorsSuppressed = True
    End Sub

    ''' <summary>
    ''' Returns every stored DFactures item 1, the column the save writes from grid column 1, as
    ''' designation suggestions; it is re-read from the database each time an edit starts.
    ''' </summary>
    Private Function autoComleteTb1() As AutoCompleteStringCollection

        Dim item As New FacturationDataSet()
        item.DFactures.Clear()
        Dim nm As New AutoCompleteStringCollection()
        Dim ad As New FacturationDataSetTableAdapters.DFacturesTableAdapter()
        ad.Fill(item.DFactures)
        Dim i As Integer
        For i = 0 To item.DFactures.Rows.Count - 1
            nm.Add(Convert.ToString(item.DFactures.Rows(i).Item(1)))
        Next

        Return nm
    End Function

    ''' <summary>
    ''' Suggestions for the tax-rate cell are the two configured values tax and tax1, converted to
    ''' text.
    ''' </summary>
    Private Function autoComleteTax() As AutoCompleteStringCollection

        Dim tax As New AutoCompleteStringCollection()


        tax.Add(Convert.ToString(My.Settings.tax))
        tax.Add(Convert.ToString(My.Settings.tax1))


        Return tax
    End Function


    ''' <summary>
    ''' The only TVA-rate suggestion is the configured tva value, the same value used when a flagged
    ''' row has no numeric rate.
    ''' </summary>
    Private Function autoComleteTva() As AutoCompleteStringCollection

        Dim tva As New AutoCompleteStringCollection()

        tva.Add(Convert.ToString(My.Settings.tva))

        Return tva
    End Function

    ''' <summary>
    ''' Returns DFactures item 5, where the save stores grid column 7 (Unité), as suggestions for
    ''' the Unité cell.
    ''' </summary>
    Private Function autoComleteTbU() As AutoCompleteStringCollection

        Dim item As New FacturationDataSet()
        item.DFactures.Clear()
        Dim nm As New AutoCompleteStringCollection()
        Dim ad As New FacturationDataSetTableAdapters.DFacturesTableAdapter()
        ad.Fill(item.DFactures)
        Dim i As Integer
        For i = 0 To item.DFactures.Rows.Count - 1
            nm.Add(Convert.ToString(item.DFactures.Rows(i).Item(5)))
        Next

        Return nm
    End Function

    ''' <summary>
    ''' Chooses a suggestion list for the cell's TextBox editor by column index, and only when that
    ''' column's header text matches exactly, spacing included; renaming a header turns its
    ''' suggestions off.
    ''' </summary>
    Private Sub DataGridView2_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView2.EditingControlShowing
        ' TryCast yields Nothing for editors that are not TextBoxes, such as the checkbox columns
        ' 2 and 4, so those edits get no suggestions.
        If (DataGridView2.CurrentCell.ColumnIndex = 3) Then
            Dim r As String = DataGridView2.Columns(3).HeaderText
            If (r.Equals("val  tva")) Then
                Dim comboBox As TextBox = TryCast(e.Control, TextBox)
                If comboBox IsNot Nothing Then
                    comboBox.AutoCompleteMode = AutoCompleteMode.Suggest
                    comboBox.AutoCompleteSource = AutoCompleteSource.CustomSource
                    comboBox.AutoCompleteCustomSource = autoComleteTva()

                End If
            End If


        End If


        'tax
        If (DataGridView2.CurrentCell.ColumnIndex = 5) Then
            ' Column 5 holds the extra-tax rate; the two configured tax values are offered.
            Dim r As String = DataGridView2.Columns(5).HeaderText
            If (r.Equals("val tax")) Then
                Dim comboBoxt As TextBox = TryCast(e.Control, TextBox)
                If comboBoxt IsNot Nothing Then
                    comboBoxt.AutoCompleteMode = AutoCompleteMode.Suggest
                    comboBoxt.AutoCompleteSource = AutoCompleteSource.CustomSource
                    comboBoxt.AutoCompleteCustomSource = autoComleteTax()

                End If
            End If


        End If

        'nom du piéce 
        If (DataGridView2.CurrentCell.ColumnIndex = 1) Then
            ' Column 1 is the designation, checked later for duplicates in CellEndEdit.
            Dim r As String = DataGridView2.Columns(1).HeaderText
            If (r.Equals("Désignation")) Then
                Dim comboBoxt As TextBox = TryCast(e.Control, TextBox)
                If comboBoxt IsNot Nothing Then
                    comboBoxt.AutoCompleteMode = AutoCompleteMode.Suggest
                    comboBoxt.AutoCompleteSource = AutoCompleteSource.CustomSource
                    comboBoxt.AutoCompleteCustomSource = autoComleteTb1()

                End If
            End If

        End If
        'unité
        If (DataGridView2.CurrentCell.ColumnIndex = 7) Then
            ' Column 7 is the Unité cell, which multiplies the row amount when numeric.
            Dim r As String = DataGridView2.Columns(7).HeaderText
            If (r.Equals("Unité")) Then
                Dim comboBoxt As TextBox = TryCast(e.Control, TextBox)
                If comboBoxt IsNot Nothing Then
                    comboBoxt.AutoCompleteMode = AutoCompleteMode.Suggest
                    comboBoxt.AutoCompleteSource = AutoCompleteSource.CustomSource
                    comboBoxt.AutoCompleteCustomSource = autoComleteTbU()

                End If
            End If

        End If
    End Sub

    Private Sub Bt_nc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_nc.Click
        ' The client-entry form is shown without waiting; new clients reach ComboBox1 through the
        ' refill on hover.
        ajouterncl.Show()
    End Sub

    Private Sub ComboBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseHover
        ' Clearing and refilling the client table drops the current selection, so it is saved
        ' first and put back afterwards when there was one.
        Dim sel As Object = ComboBox1.SelectedValue
        Me.FacturationDataSet.Client.Clear()
        Me.ClientTableAdapter.Fill(Me.FacturationDataSet.Client)
        If sel IsNot Nothing Then ComboBox1.SelectedValue = sel
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The grid's last row is the placeholder for a new line, which the save loop also skips,
        ' so a count of 1 means no line was entered.
        If DataGridView2.Rows.Count <= 1 Then
            MsgBox("la liste est vide..", MsgBoxStyle.Exclamation, "erreur")
            Exit Sub
        End If

        ' A payment mode is required because the saved row stores ComboBox2.SelectedItem as text,
        ' and that call fails on an empty selection.
        If ComboBox2.SelectedIndex() = -1 Then
            MsgBox("séléctionnez le mode de paiement ...!", MsgBoxStyle.Exclamation, "erreur")
            ComboBox2.Focus()
            Exit Sub
        End If

        ' The client's SelectedValue is stored in the invoice row, so a selection is required.
        If ComboBox1.SelectedIndex() = -1 Then
            MsgBox("séléctionnez un client ...!", MsgBoxStyle.Exclamation, "erreur")
            ComboBox1.Focus()
            Exit Sub
        End If

        ' FactureExiste is asked about the trimmed number, while the inserts below use Tx_nf.Text
        ' untrimmed.
        If FactureExiste(Trim(Tx_nf.Text)) Then
            MsgBox("la facture existe déjà....", MsgBoxStyle.Exclamation, "erreur")
            Exit Sub
        End If

        ' The entry controls are locked once the checks pass. The Factures header row is then
        ' inserted, followed by one DFactures row per line, all keyed by Tx_nf.Text. Button1 comes
        ' back on when the grid regains focus.
        DataGridView2.Enabled = False
        Tx_nf.Enabled = False
        DTP_dateCheque.Enabled = False
        DTP_DateF.Enabled = False

        Tx_ncheque.Enabled = False
        Button1.Enabled = False
        Bt_nouv.Enabled = True

        ' Creating the New Data set 
        Dim NFds As New FacturationDataSet

        '''''''''DATA TABLE 1 ^^^^^^^''''''''''''''''
        'prepare the table adapter of table DFactures
        Dim tb1 As New FacturationDataSetTableAdapters.DFacturesTableAdapter
        'prepare the table adapter of table Factures
        Dim tb As New FacturationDataSetTableAdapters.FacturesTableAdapter
        'Use The TABLE 
        tb.Insert(Tx_nf.Text, DTP_DateF.Value.Date, Lb_sommeht.Text, ComboBox1.SelectedValue, Lb_sommetva.Text, Lb_sommetimbre.Text, 0, ComboBox2.SelectedItem.ToString, Tx_ncheque.Text, DTP_dateCheque.Value.Date, Tx_BonCom.Text, Lb_mtax.Text)

        '''''''''''''''''''''''''''''''''''''''''''''''

        '''''''''''DATA TABLE 2 ^^^^''''''''''''

        For i As Integer = 0 To DataGridView2.RowCount - 2
            ' Detail columns map as item 0 number, 1 grid col 1, 2 col 6, 3 col 8, 4 col 9
            ' (Montant), 5 col 7 as text, 6 and 7 the two flags, 8 and 9 the two rates;
            ' Bt_openFacture_Click reads the items back in this order.
            tb1.Insert(Tx_nf.Text, DataGridView2.Rows(i).Cells(1).Value, DataGridView2.Rows(i).Cells(6).Value, DataGridView2.Rows(i).Cells(8).Value, DataGridView2.Rows(i).Cells(9).Value, Convert.ToString(DataGridView2.Rows(i).Cells(7).Value), CBool(DataGridView2.Rows(i).Cells(2).Value), CBool(DataGridView2.Rows(i).Cells(4).Value), DataGridView2.Rows(i).Cells(3).Value, DataGridView2.Rows(i).Cells(5).Value)
        Next

        ' The confirmation is reached only if every insert above returned without raising; nothing
        ' here rolls back a partial save.
        MsgBox("L’opération est effectuée avec succès", MsgBoxStyle.Information, "Confirmation")


    End Sub

    ''' <summary>
    ''' Reloads a stored invoice into the grid and header controls, using the trimmed number as the
    ''' lookup key for both tables.
    ''' </summary>
    Private Sub Bt_openFacture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_openFacture.Click
        Dim dsN As New FacturationDataSet
        Dim taNF As New FacturationDataSetTableAdapters.FacturesTableAdapter

        ' Fills Factures with the rows the adapter's FillBy query returns for the number; only row
        ' 0 is read afterwards.
        taNF.FillBy(dsN.Factures, Trim(Tx_nf.Text).ToString)

        ' No matching header row means nothing is loaded, and the current grid is left untouched.
        If dsN.Factures.Rows.Count = 0 Then


            MsgBox("Facture introuvable....", MsgBoxStyle.Exclamation, "erreur")
            Exit Sub
        End If

        ' Clearing first keeps lines of the previous invoice from mixing with the loaded ones.
        DataGridView2.Rows.Clear()
        '''''''''''''''''''''''DATA TABLE 2 ^^^^'''''
        Dim taNf1 As New FacturationDataSetTableAdapters.DFacturesTableAdapter
        ' Detail rows come from the same lookup number, so a header with no lines gives an empty
        ' grid.
        taNf1.FillBy(dsN.DFactures, Trim(Tx_nf.Text).ToString)

        ' The first cell gets a running line number starting at 1, not a stored value.
        For i = 0 To dsN.DFactures.Rows.Count - 1
            ' Grid columns are filled from DFactures positions. Montant is the stored amount in
            ' item 4, so any Unité multiplier is kept.
            DataGridView2.Rows.Add(
            i + 1,
            dsN.DFactures.Rows(i).Item(1),
            dsN.DFactures.Rows(i).Item(6),
            dsN.DFactures.Rows(i).Item(8),
            dsN.DFactures.Rows(i).Item(7),
            dsN.DFactures.Rows(i).Item(9),
            dsN.DFactures.Rows(i).Item(2),
            dsN.DFactures.Rows(i).Item(5),
            dsN.DFactures.Rows(i).Item(3),
            dsN.DFactures.Rows(i).Item(4))
        Next

        ' Factures item 5 holds the stamp amount; a non-zero stamp shows and ticks the stamp
        ' checkbox.
        If dsN.Factures.Rows(0).Item(5) <> 0 Then
            CheckBox1.Checked = True
            CheckBox1.Visible = True
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False

            CheckBox1.Visible = False
        End If
        ' Controls are re-enabled so the loaded invoice can be edited and printed.
        DataGridView2.Enabled = True
        ComboBox2.Enabled = True
        Tx_ncheque.Enabled = True
        ComboBox1.Enabled = True
        DTP_DateF.Enabled = True
        DTP_dateCheque.Enabled = True


        ' Selecting the mode fires ComboBox2_SelectedIndexChanged, which resets the cheque fields
        ' and CheckBox1 from the mode and so can override the stamp-based checkbox state set
        ' above.
        ComboBox2.SelectedItem = dsN.Factures.Rows(0).Item(7)

        ' Item 8 is the cheque number and item 9 its date, in the same order as the header insert.
        Tx_ncheque.Text = dsN.Factures.Rows(0).Item(8)

        DTP_DateF.Value = dsN.Factures.Rows(0).Item(1)
        DTP_dateCheque.Value = dsN.Factures.Rows(0).Item(9)

        ' Item 3 is the client key the save took from ComboBox1.SelectedValue.
        ComboBox1.SelectedValue = dsN.Factures.Rows(0).Item(3)
        ' These labels are written after the combo and checkbox assignments, whose handlers
        ' recompute totals from the grid. Writing them last keeps the stored figures on screen.
        ' TTC here is HT + stamp + TVA + the duty of item 11, which Lb_mtax shows again.
        Lb_sommeht.Text = FormatNumber(dsN.Factures.Rows(0).Item(2))
        ' Example: HT 1000, stamp 20, TVA 190 and tax 40 show a TTC of 1250.
        Lb_sommettc.Text = FormatNumber(dsN.Factures.Rows(0).Item(2) + dsN.Factures.Rows(0).Item(5) + dsN.Factures.Rows(0).Item(4) + dsN.Factures.Rows(0).Item(11))
        Lb_mtax.Text = FormatNumber(dsN.Factures.Rows(0).Item(11))
        Lb_sommetimbre.Text = FormatNumber(dsN.Factures.Rows(0).Item(5))
        Lb_sommetva.Text = FormatNumber(dsN.Factures.Rows(0).Item(4))

        Tx_BonCom.Enabled = True
        ' Item 10 is the order reference written from Tx_BonCom when saving.
        Tx_BonCom.Text = dsN.Factures.Rows(0).Item(10)

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        ' With no selection, SelectedItem is Nothing and compares unequal to "Chèque", so the
        ' cheque number and date stay disabled.
        If ComboBox2.SelectedItem <> "Chèque" Then
            Tx_ncheque.Enabled = False
            DTP_dateCheque.Enabled = False
        Else
            Tx_ncheque.Enabled = True
            DTP_dateCheque.Enabled = True
        End If

        ' Only cash payment offers the stamp; changing Checked here fires
        ' CheckBox1_CheckedChanged, which recomputes the totals.
        If ComboBox2.SelectedItem <> "Espèce" Then

            CheckBox1.Visible = False
            CheckBox1.Checked = False

        Else
            CheckBox1.Visible = True
            CheckBox1.Checked = True

        End If
    End Sub

    ''' <summary>
    ''' Validates the rate cells, recomputes the row amount and all totals when a value or flag
    ''' column changes, and rejects a designation already used on another row.
    ''' </summary>
    Private Sub DataGridView2_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEndEdit


        'controle tva
        If e.ColumnIndex = 3 Then
            ' A rate is only kept while its TVA flag in column 2 is ticked; otherwise it is
            ' blanked.
            If DataGridView2.Rows(e.RowIndex).Cells(2).Value = True Then
                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(3).Value) Then

                    ' A rate from 1 to below 100 is taken as a percentage and stored as a fraction,
                    ' so 20 becomes 0.2; a rate below 1 is kept as already converted. The totals
                    ' multiply the Montant by this stored value.
                    If DataGridView2.Rows(e.RowIndex).Cells(3).Value >= 1 And DataGridView2.Rows(e.RowIndex).Cells(3).Value < 100 Then
                        DataGridView2.Rows(e.RowIndex).Cells(3).Value = DataGridView2.Rows(e.RowIndex).Cells(3).Value / 100
                    End If

                End If
            Else
                DataGridView2.Rows(e.RowIndex).Cells(3).Value = ""
            End If
        End If
        'end controle 
        'controle tax
        If e.ColumnIndex = 5 Then
            ' The extra-tax rate is kept exactly as typed, with no division by 100, and is blanked
            ' when it is not numeric or its flag in column 4 is off.
            If DataGridView2.Rows(e.RowIndex).Cells(4).Value = True Then

                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(5).Value) = False Then

                    DataGridView2.Rows(e.RowIndex).Cells(5).Value = ""

                End If
            Else
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = ""

            End If
        End If
        'end controle tax 
        'calcule de somme totale 
        '##############################################################################
        ' if edite la couche de tva


        If e.ColumnIndex = 2 Then
            ' Each of columns 2, 4, 6, 7 and 8 runs the same recompute; editing a rate in column 3
            ' or 5 shows in the totals only at the next recompute.
            somtax = 0
            somtva = 0
            Dim p1 As Double = 0
            Dim p2 As Double = 0
            Dim p3 As Double = 0

            Try
                ' When PU, Qte and Unité are all empty, the row amount becomes 0; otherwise PU and
                ' Qte are converted, and a value that cannot convert raises into the Catch.
                If (DataGridView2.Rows(e.RowIndex).Cells(8).Value = Nothing) And (DataGridView2.Rows(e.RowIndex).Cells(6).Value = Nothing) And
                    (DataGridView2.Rows(e.RowIndex).Cells(7).Value = Nothing) Then
                    p1 = 0
                    p2 = 0
                    p3 = 0
                Else
                    p1 = DataGridView2.Rows(e.RowIndex).Cells(8).Value
                    p2 = DataGridView2.Rows(e.RowIndex).Cells(6).Value
                End If

                ' Example: PU 150 and Qte 4 give 600, or 1200 when Unité holds 2; a non-numeric
                ' Unité leaves the product at 600.
                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(7).Value) Then
                    p3 = DataGridView2.Rows(e.RowIndex).Cells(7).Value
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = p1 * p2 * p3

                Else
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = p1 * p2
                End If
                ' The totals are rebuilt from every row, the placeholder row included, so edits on
                ' other rows stay counted.
                som = 0
                somtva = 0
                For i As Integer = 0 To DataGridView2.Rows.Count - 1
                    ' A ticked row with no numeric rate uses the configured tva; otherwise its
                    ' stored fraction applies, e.g. Montant 1000 at 0.19 adds 190.
                    If DataGridView2.Rows(i).Cells(2).Value = True And Not (IsNumeric(DataGridView2.Rows(i).Cells(3).Value)) Then
                        somtva += DataGridView2.Rows(i).Cells(9).Value * My.Settings.tva
                    ElseIf DataGridView2.Rows(i).Cells(2).Value = True And IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva += DataGridView2.Rows(i).Cells(9).Value * DataGridView2.Rows(i).Cells(3).Value
                    End If
                    ' The extra tax is not a share of Montant. It is Qte × rate × the Unité cell
                    ' when numeric, else 1, using My.Settings.tax when the rate cell is not
                    ' numeric. Example: Qte 4, rate 5 and Unité 2 add 40.
                    If DataGridView2.Rows(i).Cells(4).Value = True And Not (IsNumeric(DataGridView2.Rows(i).Cells(5).Value)) Then
                        somtax += DataGridView2.Rows(i).Cells(6).Value * My.Settings.tax * unitF(DataGridView2.Rows(i).Cells(7).Value)
                    ElseIf DataGridView2.Rows(i).Cells(4).Value = True And IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax += DataGridView2.Rows(i).Cells(6).Value * DataGridView2.Rows(i).Cells(5).Value * unitF(DataGridView2.Rows(i).Cells(7).Value)
                    End If
                    ' The HT total sums each row's Montant whether or not it is flagged.
                    som += DataGridView2.Rows(i).Cells(9).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)

                Lb_sommetva.Text = FormatNumber(somtva)

                Dim tht, flef As Double

                ' The stamp base includes the extra tax: HT 1000, TVA 190 and tax 40 give 1230.
                tht = som + somtva + somtax

                flef = 0

                ' The stamp only applies to a cash payment with the checkbox ticked. At 250000 or
                ' more it is a flat 2500; above 2000 it is 1 percent, so 50000 gives 500; at 2000
                ' or below it is 20.
                If ComboBox2.SelectedItem = "Espèce" Then
                    If CheckBox1.Checked = True Then


                        If tht >= 250000 Then

                            flef = 2500

                        ElseIf tht < 250000 And tht > 2000 Then
                            flef = (tht * 0.01)

                        Else

                            flef = 20

                        End If

                    Else
                        flef = 0
                    End If

                Else
                    flef = 0

                End If

                Lb_sommetimbre.Text = FormatNumber(flef)

                ' TTC adds the stamp to the base, so 1230 with a stamp of 20 shows 1250.
                Lb_sommettc.Text = FormatNumber(flef + tht)

                Lb_mtax.Text = FormatNumber((somtax))

            Catch ex As Exception
                ' When a conversion raises, PU and Qte of the edited row are reset to 0, and the
                ' column-9 recompute sets its Montant to 0 and rewrites the labels.
                DataGridView2.Rows(e.RowIndex).Cells(8).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(9, e.RowIndex))
            End Try

        End If
        '##############################################################################


        If e.ColumnIndex = 8 Then
            ' A PU edit in column 8 repeats the same recompute as the flag column: row amount,
            ' then the totals over all rows, then the stamp.
            somtax = 0
            somtva = 0

            Dim p1 As Double = 0
            Dim p2 As Double = 0
            Dim p3 As Double = 0
            Try
                ' Example: PU cleared while Qte is 3 converts the empty PU to 0, giving a Montant
                ' of 0, and the totals drop by the old amount.
                If (DataGridView2.Rows(e.RowIndex).Cells(8).Value = Nothing) And (DataGridView2.Rows(e.RowIndex).Cells(6).Value = Nothing) And
                    (DataGridView2.Rows(e.RowIndex).Cells(7).Value = Nothing) Then
                    p1 = 0
                    p2 = 0
                    p3 = 0
                Else
                    p1 = DataGridView2.Rows(e.RowIndex).Cells(8).Value
                    p2 = DataGridView2.Rows(e.RowIndex).Cells(6).Value
                End If

                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(7).Value) Then
                    p3 = DataGridView2.Rows(e.RowIndex).Cells(7).Value
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = p1 * p2 * p3

                Else
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = p1 * p2
                End If
                som = 0
                somtva = 0
                For i As Integer = 0 To DataGridView2.Rows.Count - 1
                    If DataGridView2.Rows(i).Cells(2).Value = True And Not (IsNumeric(DataGridView2.Rows(i).Cells(3).Value)) Then
                        somtva += DataGridView2.Rows(i).Cells(9).Value * My.Settings.tva
                    ElseIf DataGridView2.Rows(i).Cells(2).Value = True And IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva += DataGridView2.Rows(i).Cells(9).Value * DataGridView2.Rows(i).Cells(3).Value
                    End If
                    If DataGridView2.Rows(i).Cells(4).Value = True And Not (IsNumeric(DataGridView2.Rows(i).Cells(5).Value)) Then
                        somtax += DataGridView2.Rows(i).Cells(6).Value * My.Settings.tax * unitF(DataGridView2.Rows(i).Cells(7).Value)
                    ElseIf DataGridView2.Rows(i).Cells(4).Value = True And IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax += DataGridView2.Rows(i).Cells(6).Value * DataGridView2.Rows(i).Cells(5).Value * unitF(DataGridView2.Rows(i).Cells(7).Value)
                    End If
                    som += DataGridView2.Rows(i).Cells(9).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)

                Lb_sommetva.Text = FormatNumber(somtva)

                Dim tht, flef As Double

                tht = som + somtva + somtax

                flef = 0

                ' The stamp rule is the same as in the other recompute branches: 300000 gives
                ' 2500, 10000 gives 100.
                If ComboBox2.SelectedItem = "Espèce" Then
                    If CheckBox1.Checked = True Then


                        If tht >= 250000 Then

                            flef = 2500

                        ElseIf tht < 250000 And tht > 2000 Then
                            flef = (tht * 0.01)

                        Else

                            flef = 20

                        End If

                    Else
                        flef = 0
                    End If

                Else
                    flef = 0

                End If

                Lb_sommetimbre.Text = FormatNumber(flef)

                Lb_sommettc.Text = FormatNumber(flef + tht)

                Lb_mtax.Text = FormatNumber((somtax))

            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(8).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = 0
                ' After zeroing PU and Qte, the column-9 recompute in CellEnter rewrites this
                ' row's Montant and the labels.
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(9, e.RowIndex))
            End Try
        End If

        If e.ColumnIndex = 6 Then
            ' A Qte edit in column 6 changes both the row amount and the extra tax, which is Qte
            ' times rate times the Unité factor.
            somtax = 0
            somtva = 0


            Dim p1 As Double = 0
            Dim p2 As Double = 0
            Dim p3 As Double = 0
            Try
                If (DataGridView2.Rows(e.RowIndex).Cells(8).Value = Nothing) And (DataGridView2.Rows(e.RowIndex).Cells(6).Value = Nothing) And
                    (DataGridView2.Rows(e.RowIndex).Cells(7).Value = Nothing) Then
                    p1 = 0
                    p2 = 0
                    p3 = 0
                Else
                    p1 = DataGridView2.Rows(e.RowIndex).Cells(8).Value
                    p2 = DataGridView2.Rows(e.RowIndex).Cells(6).Value
                End If

                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(7).Value) Then
                    p3 = DataGridView2.Rows(e.RowIndex).Cells(7).Value
                    ' Example: PU 20, Qte 5 and Unité 3 give a Montant of 300.
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = p1 * p2 * p3

                Else
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = p1 * p2
                End If
                som = 0
                somtva = 0
                For i As Integer = 0 To DataGridView2.Rows.Count - 1
                    If DataGridView2.Rows(i).Cells(2).Value = True And Not (IsNumeric(DataGridView2.Rows(i).Cells(3).Value)) Then
                        somtva += DataGridView2.Rows(i).Cells(9).Value * My.Settings.tva
                    ElseIf DataGridView2.Rows(i).Cells(2).Value = True And IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva += DataGridView2.Rows(i).Cells(9).Value * DataGridView2.Rows(i).Cells(3).Value
                    End If
                    If DataGridView2.Rows(i).Cells(4).Value = True And Not (IsNumeric(DataGridView2.Rows(i).Cells(5).Value)) Then
                        somtax += DataGridView2.Rows(i).Cells(6).Value * My.Settings.tax * unitF(DataGridView2.Rows(i).Cells(7).Value)
                    ElseIf DataGridView2.Rows(i).Cells(4).Value = True And IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax += DataGridView2.Rows(i).Cells(6).Value * DataGridView2.Rows(i).Cells(5).Value * unitF(DataGridView2.Rows(i).Cells(7).Value)
                    End If
                    som += DataGridView2.Rows(i).Cells(9).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)

                Lb_sommetva.Text = FormatNumber(somtva)

                Dim tht, flef As Double

                tht = som + somtva + somtax

                flef = 0

                If ComboBox2.SelectedItem = "Espèce" Then
                    If CheckBox1.Checked = True Then


                        If tht >= 250000 Then

                            flef = 2500

                        ElseIf tht < 250000 And tht > 2000 Then
                            flef = (tht * 0.01)

                        Else

                            flef = 20

                        End If

                    Else
                        flef = 0
                    End If

                Else
                    flef = 0

                End If

                Lb_sommetimbre.Text = FormatNumber(flef)

                Lb_sommettc.Text = FormatNumber(flef + tht)

                Lb_mtax.Text = FormatNumber((somtax))

            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(8).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(9, e.RowIndex))
            End Try

        End If

        If e.ColumnIndex = 7 Then
            ' An Unité edit in column 7 scales both the row amount and that row's extra tax.
            somtax = 0
            somtva = 0

            Dim p1 As Double = 0
            Dim p2 As Double = 0
            Dim p3 As Double = 0
            Try
                If (DataGridView2.Rows(e.RowIndex).Cells(8).Value = Nothing) And (DataGridView2.Rows(e.RowIndex).Cells(6).Value = Nothing) And
                    (DataGridView2.Rows(e.RowIndex).Cells(7).Value = Nothing) Then
                    p1 = 0
                    p2 = 0
                    p3 = 0
                Else
                    p1 = DataGridView2.Rows(e.RowIndex).Cells(8).Value
                    p2 = DataGridView2.Rows(e.RowIndex).Cells(6).Value
                End If

                ' A numeric Unité multiplies the amount; text such as "kg" leaves PU × Qte
                ' unchanged.
                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(7).Value) Then
                    p3 = DataGridView2.Rows(e.RowIndex).Cells(7).Value
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = p1 * p2 * p3

                Else
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = p1 * p2
                End If
                som = 0
                somtva = 0
                For i As Integer = 0 To DataGridView2.Rows.Count - 1
                    If DataGridView2.Rows(i).Cells(2).Value = True And Not (IsNumeric(DataGridView2.Rows(i).Cells(3).Value)) Then
                        somtva += DataGridView2.Rows(i).Cells(9).Value * My.Settings.tva
                    ElseIf DataGridView2.Rows(i).Cells(2).Value = True And IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva += DataGridView2.Rows(i).Cells(9).Value * DataGridView2.Rows(i).Cells(3).Value
                    End If
                    If DataGridView2.Rows(i).Cells(4).Value = True And Not (IsNumeric(DataGridView2.Rows(i).Cells(5).Value)) Then
                        somtax += DataGridView2.Rows(i).Cells(6).Value * My.Settings.tax * unitF(DataGridView2.Rows(i).Cells(7).Value)
                    ElseIf DataGridView2.Rows(i).Cells(4).Value = True And IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax += DataGridView2.Rows(i).Cells(6).Value * DataGridView2.Rows(i).Cells(5).Value * unitF(DataGridView2.Rows(i).Cells(7).Value)
                    End If
                    som += DataGridView2.Rows(i).Cells(9).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)

                Lb_sommetva.Text = FormatNumber(somtva)

                Dim tht, flef As Double

                tht = som + somtva + somtax

                flef = 0

                If ComboBox2.SelectedItem = "Espèce" Then
                    If CheckBox1.Checked = True Then


                        If tht >= 250000 Then

                            flef = 2500

                        ElseIf tht < 250000 And tht > 2000 Then
                            flef = (tht * 0.01)

                        Else

                            flef = 20

                        End If

                    Else
                        flef = 0
                    End If

                Else
                    flef = 0

                End If

                Lb_sommetimbre.Text = FormatNumber(flef)

                Lb_sommettc.Text = FormatNumber(flef + tht)

                Lb_mtax.Text = FormatNumber((somtax))

            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(8).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(9, e.RowIndex))
            End Try
        End If
        If e.ColumnIndex = 4 Then
            ' Ticking or clearing the tax flag in column 4 adds or removes that row's extra tax;
            ' the products below use the same factors in another order, so the result is the same.
            somtax = 0
            somtva = 0

            Dim p1 As Double = 0
            Dim p2 As Double = 0
            Dim p3 As Double = 0
            Try
                If (DataGridView2.Rows(e.RowIndex).Cells(8).Value = Nothing) And (DataGridView2.Rows(e.RowIndex).Cells(6).Value = Nothing) And
                    (DataGridView2.Rows(e.RowIndex).Cells(7).Value = Nothing) Then
                    p1 = 0
                    p2 = 0
                    p3 = 0
                Else
                    p1 = DataGridView2.Rows(e.RowIndex).Cells(8).Value
                    p2 = DataGridView2.Rows(e.RowIndex).Cells(6).Value
                End If

                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(7).Value) Then
                    p3 = DataGridView2.Rows(e.RowIndex).Cells(7).Value
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = p1 * p2 * p3

                Else
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = p1 * p2
                End If
                som = 0
                somtva = 0
                For i As Integer = 0 To DataGridView2.Rows.Count - 1
                    If DataGridView2.Rows(i).Cells(2).Value = True And Not (IsNumeric(DataGridView2.Rows(i).Cells(3).Value)) Then
                        somtva += DataGridView2.Rows(i).Cells(9).Value * My.Settings.tva
                    ElseIf DataGridView2.Rows(i).Cells(2).Value = True And IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva += DataGridView2.Rows(i).Cells(9).Value * DataGridView2.Rows(i).Cells(3).Value
                    End If
                    If DataGridView2.Rows(i).Cells(4).Value = True And Not (IsNumeric(DataGridView2.Rows(i).Cells(5).Value)) Then
                        ' Example: with tax set to 2, Unité 1 and Qte 10, the row adds 20 to the
                        ' extra tax.
                        somtax += My.Settings.tax * unitF(DataGridView2.Rows(i).Cells(7).Value) * DataGridView2.Rows(i).Cells(6).Value
                    ElseIf DataGridView2.Rows(i).Cells(4).Value = True And IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax += DataGridView2.Rows(i).Cells(5).Value * unitF(DataGridView2.Rows(i).Cells(7).Value) * DataGridView2.Rows(i).Cells(6).Value
                    End If
                    som += DataGridView2.Rows(i).Cells(9).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)

                Lb_sommetva.Text = FormatNumber(somtva)

                Dim tht, flef As Double

                tht = som + somtva + somtax

                flef = 0

                If ComboBox2.SelectedItem = "Espèce" Then
                    If CheckBox1.Checked = True Then


                        If tht >= 250000 Then

                            flef = 2500

                        ElseIf tht < 250000 And tht > 2000 Then
                            flef = (tht * 0.01)

                        Else

                            flef = 20

                        End If

                    Else
                        flef = 0
                    End If

                Else
                    flef = 0

                End If

                Lb_sommetimbre.Text = FormatNumber(flef)

                Lb_sommettc.Text = FormatNumber(flef + tht)

                Lb_mtax.Text = FormatNumber((somtax))

            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(8).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(9, e.RowIndex))
            End Try


        End If
        ' controle de la Désignation
        If e.ColumnIndex = 1 Then
            ' Compares the edited designation with every other row; each match blanks the edited
            ' cell and shows a message, once per matching row.
            For i As Integer = 0 To DataGridView2.Rows.Count - 1
                If i <> e.RowIndex Then
                    If DataGridView2.Rows(i).Cells(1).Value = DataGridView2.Rows(e.RowIndex).Cells(1).Value Then
                        DataGridView2.Rows(e.RowIndex).Cells(1).Value = ""
                        MsgBox("un item est dubliqué....", MsgBoxStyle.Critical, "erreur")
                    End If
                End If
            Next
        End If

        '###############
    End Sub 'end case changed 


    ''' <summary>
    ''' Entering column 9 recomputes the current row and all totals; the Catch blocks of CellEndEdit
    ''' also call this to refresh after zeroing PU and Qte.
    ''' </summary>
    Private Sub DataGridView2_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEnter

        If e.ColumnIndex = 9 Then
            somtax = 0
            somtva = 0

            Dim p1 As Double = 0
            Dim p2 As Double = 0
            Dim p3 As Double = 0

            Try
                ' This runs on the row being entered, so moving into Montant with PU 12 and Qte 10
                ' shows 120 before the user types anything.
                If (DataGridView2.Rows(e.RowIndex).Cells(8).Value = Nothing) And (DataGridView2.Rows(e.RowIndex).Cells(6).Value = Nothing) And
               (DataGridView2.Rows(e.RowIndex).Cells(7).Value = Nothing) Then
                    p1 = 0
                    p2 = 0
                    p3 = 0
                Else
                    p1 = DataGridView2.Rows(e.RowIndex).Cells(8).Value
                    p2 = DataGridView2.Rows(e.RowIndex).Cells(6).Value
                End If

                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(7).Value) Then
                    p3 = DataGridView2.Rows(e.RowIndex).Cells(7).Value
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = p1 * p2 * p3

                Else
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = p1 * p2
                End If
                som = 0
                somtva = 0
                For i As Integer = 0 To DataGridView2.Rows.Count - 1
                    If DataGridView2.Rows(i).Cells(2).Value = True And Not (IsNumeric(DataGridView2.Rows(i).Cells(3).Value)) Then
                        somtva += DataGridView2.Rows(i).Cells(9).Value * My.Settings.tva
                    ElseIf DataGridView2.Rows(i).Cells(2).Value = True And IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva += DataGridView2.Rows(i).Cells(9).Value * DataGridView2.Rows(i).Cells(3).Value
                    End If
                    If DataGridView2.Rows(i).Cells(4).Value = True And Not (IsNumeric(DataGridView2.Rows(i).Cells(5).Value)) Then
                        somtax += DataGridView2.Rows(i).Cells(6).Value * My.Settings.tax * unitF(DataGridView2.Rows(i).Cells(7).Value)
                    ElseIf DataGridView2.Rows(i).Cells(4).Value = True And IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax += DataGridView2.Rows(i).Cells(6).Value * DataGridView2.Rows(i).Cells(5).Value * unitF(DataGridView2.Rows(i).Cells(7).Value)
                    End If
                    som += DataGridView2.Rows(i).Cells(9).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)

                Lb_sommetva.Text = FormatNumber(somtva)

                Dim tht, flef As Double

                tht = som + somtva + somtax

                flef = 0

                If ComboBox2.SelectedItem = "Espèce" Then
                    If CheckBox1.Checked = True Then


                        If tht >= 250000 Then

                            flef = 2500

                        ElseIf tht < 250000 And tht > 2000 Then
                            flef = (tht * 0.01)

                        Else

                            flef = 20

                        End If

                    Else
                        flef = 0
                    End If

                Else
                    flef = 0

                End If

                Lb_sommetimbre.Text = FormatNumber(flef)

                Lb_sommettc.Text = FormatNumber(flef + tht)

                Lb_mtax.Text = FormatNumber((somtax))

            Catch ex As Exception
                ' This Catch only zeroes PU and Qte and does not call itself again, so a bad value
                ' cannot start a loop.
                DataGridView2.Rows(e.RowIndex).Cells(8).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = 0
            End Try

        End If
    End Sub

    Private Sub DataGridView2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.GotFocus
        ' Focusing the grid re-enables save and print, which the save had disabled.
        Button1.Enabled = True
        Bt_ipm.Enabled = True
    End Sub

    Private Sub Bt_nouv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_nouv.Click
        ' Starts a blank invoice: the grid and header controls are unlocked, totals are reset and
        ' a new number is proposed.
        DTP_DateF.Enabled = True
        DataGridView2.Enabled = True
        ComboBox1.Enabled = True
        ComboBox2.Enabled = True
        Bt_nouv.Enabled = False
        DataGridView2.Rows.Clear()
        Lb_sommetva.Text = "0.00"
        Lb_sommeht.Text = "0.00"

        Lb_sommettc.Text = "0.00"
        Lb_sommetimbre.Text = "0.00"
        DTP_DateF.Value = Now.Date
        Dim ch As String = Nothing

        Tx_ncheque.Text = Nothing
        ' The string "-1" converts to -1 and clears the mode; its change handler then disables the
        ' cheque fields and hides the stamp checkbox.
        ComboBox2.SelectedIndex = "-1"
        Tx_BonCom.Enabled = True
        Tx_BonCom.Text = Nothing
        ' A fresh number is computed here, so an invoice saved just before is already counted by
        ' incrNF.
        Tx_nf.Text = incrNF(ch)
        Tx_nf.Enabled = True


    End Sub

    Private Sub Tx_nf_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tx_nf.KeyDown

        ' Pressing Enter in the number box loads the invoice typed there.
        If (e.KeyCode = Keys.Enter) Then

            ' The click handler does not read its sender or event arguments, so passing Nothing is
            ' enough.
            Bt_openFacture_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub Bt_ipm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_ipm.Click
        Try

            ' Printing needs grid rows, and the number must already be stored in Factures.
            If DataGridView2.RowCount = 0 Then
                Exit Sub
            End If
            Dim dsN As New FacturationDataSet
            Dim taNF As New FacturationDataSetTableAdapters.FacturesTableAdapter

            taNF.FillBy(dsN.Factures, Trim(Tx_nf.Text).ToString)

            If dsN.Factures.Rows.Count = 0 Then


                MsgBox("Facture introuvable....", MsgBoxStyle.Exclamation, "erreur")
                Exit Sub
            End If


            ''''''''''''impression prévisualisation '''''
            Dim frmReportViewerR As New RapFactureg
            ' The report form receives the invoice number through its Tag, set before Show.
            frmReportViewerR.Tag = Tx_nf.Text.ToString
            frmReportViewerR.Show()

            '''''''''''''''''''''''
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each tick loads one page into the browser and hands off to the next timer, so only one timer
    ''' in the chain runs at a time.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        WebBrowser1.Navigate("http://ads-network.example/ads6.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        ' Disabling this timer before enabling the next stops this page from being loaded again on
        ' a later tick.
        Timer1.Enabled = False
        Timer2.Enabled = True
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        WebBrowser1.Navigate("https://ads-network.example/ads7.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        Timer2.Enabled = False
        Timer3.Enabled = True
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        WebBrowser1.Navigate("https://ads-network.example/ads8.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        Timer3.Enabled = False
        Timer4.Enabled = True
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        WebBrowser1.Navigate("https://ads-network.example/ads9.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        Timer4.Enabled = False
        Timer5.Enabled = True
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

        WebBrowser1.Navigate("https://ads-network.example/ads10.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        Timer5.Enabled = False
        Timer6.Enabled = True
    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick

        WebBrowser1.Navigate("https://ads-network.example/Ads11.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        Timer6.Enabled = False
        Timer7.Enabled = True
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick

        WebBrowser1.Navigate("https://ads-network.example/ads12.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        Timer7.Enabled = False
        Timer8.Enabled = True
    End Sub

    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick

        WebBrowser1.Navigate("https://ads-network.example/ads13.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        Timer8.Enabled = False
        Timer9.Enabled = True
    End Sub

    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick

        WebBrowser1.Navigate("https://ads-network.example/ads14.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        Timer9.Enabled = False
        Timer10.Enabled = True
    End Sub

    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick

        WebBrowser1.Navigate("https://ads-network.example/ads15.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        Timer10.Enabled = False
        Timer11.Enabled = True
    End Sub

    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick

        WebBrowser1.Navigate("https://ads-network.example/ads16.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        Timer11.Enabled = False
        Timer12.Enabled = True
    End Sub

    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick

        WebBrowser1.Navigate("https://ads-network.example/ads17.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        Timer12.Enabled = False
        Timer13.Enabled = True
    End Sub

    ''' <summary>
    ''' The chain continues in the same way; Timer14 and Timer15 load the last two pages.
    ''' </summary>
    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick

        WebBrowser1.Navigate("http://ads-portal.example/Ads18.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        Timer13.Enabled = False
        Timer14.Enabled = True
    End Sub

    Private Sub Timer14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer14.Tick

        WebBrowser1.Navigate("http://ads-portal.example/Ads19.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        Timer14.Enabled = False
        Timer15.Enabled = True
    End Sub

    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick

        WebBrowser1.Navigate("http://ads-portal.example/Ads20.html")

        WebBrowser1.ScriptErrorsSuppressed = True
        Timer15.Enabled = False
        ' Timer15 re-enables Timer1, closing the cycle so the pages repeat for as long as the form
        ' is open.
        Timer1.Enabled = True
    End Sub

    Private Sub DataGridView2_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DataGridView2.RowsAdded

    End Sub

    ''' <summary>
    ''' Recomputes the totals when the stamp checkbox changes, so the stamp appears or disappears
    ''' with the box.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' With no rows, there is nothing to sum and the labels keep their values.
        If (DataGridView2.RowCount > 0) Then
            somtax = 0
            somtva = 0

            Dim p1 As Double = 0
            Dim p2 As Double = 0
            Dim p3 As Double = 0

            Try
                ' Only row 0's Montant is refreshed here; the other rows keep their stored amounts
                ' and are summed as they stand.
                If (DataGridView2.Rows(0).Cells(8).Value = Nothing) And (DataGridView2.Rows(0).Cells(6).Value = Nothing) And
               (DataGridView2.Rows(0).Cells(7).Value = Nothing) Then
                    p1 = 0
                    p2 = 0
                    p3 = 0
                Else
                    p1 = DataGridView2.Rows(0).Cells(8).Value
                    p2 = DataGridView2.Rows(0).Cells(6).Value
                End If

                If IsNumeric(DataGridView2.Rows(0).Cells(7).Value) Then
                    p3 = DataGridView2.Rows(0).Cells(7).Value
                    DataGridView2.Rows(0).Cells(9).Value = p1 * p2 * p3

                Else
                    DataGridView2.Rows(0).Cells(9).Value = p1 * p2
                End If
                som = 0
                somtva = 0
                For i As Integer = 0 To DataGridView2.Rows.Count - 1
                    If DataGridView2.Rows(i).Cells(2).Value = True And Not (IsNumeric(DataGridView2.Rows(i).Cells(3).Value)) Then
                        somtva += DataGridView2.Rows(i).Cells(9).Value * My.Settings.tva
                    ElseIf DataGridView2.Rows(i).Cells(2).Value = True And IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva += DataGridView2.Rows(i).Cells(9).Value * DataGridView2.Rows(i).Cells(3).Value
                    End If
                    If DataGridView2.Rows(i).Cells(4).Value = True And Not (IsNumeric(DataGridView2.Rows(i).Cells(5).Value)) Then
                        somtax += DataGridView2.Rows(i).Cells(6).Value * My.Settings.tax * unitF(DataGridView2.Rows(i).Cells(7).Value)
                    ElseIf DataGridView2.Rows(i).Cells(4).Value = True And IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax += DataGridView2.Rows(i).Cells(6).Value * DataGridView2.Rows(i).Cells(5).Value * unitF(DataGridView2.Rows(i).Cells(7).Value)
                    End If
                    som += DataGridView2.Rows(i).Cells(9).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)

                Lb_sommetva.Text = FormatNumber(somtva)

                Dim tht, flef As Double

                tht = som + somtva + somtax

                flef = 0

                ' Example: cash with the box ticked and a base of 1500 gives a stamp of 20, while
                ' clearing the box gives 0 and a TTC of 1500.
                If ComboBox2.SelectedItem = "Espèce" Then
                    If CheckBox1.Checked = True Then


                        If tht >= 250000 Then

                            flef = 2500

                        ElseIf tht < 250000 And tht > 2000 Then
                            flef = (tht * 0.01)

                        Else

                            flef = 20

                        End If

                    Else
                        flef = 0
                    End If

                Else
                    flef = 0

                End If

                Lb_sommetimbre.Text = FormatNumber(flef)

                Lb_sommettc.Text = FormatNumber(flef + tht)

                Lb_mtax.Text = FormatNumber((somtax))

            Catch ex As Exception
                ' A conversion failure zeroes row 0's PU and Qte without rewriting its Montant or
                ' the labels.
                DataGridView2.Rows(0).Cells(8).Value = 0
                DataGridView2.Rows(0).Cells(6).Value = 0
            End Try

        End If
    End Sub
End Class
