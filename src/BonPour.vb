' Lets the user create, reload and print "Bon Pour" documents: a header (number, date, client,
' observation, totals) plus item lines typed into a grid. Bt_nouv proposes the next number through
' incrND, the grid handlers keep each line amount and the form totals current, Button1 saves the
' header and lines through the table adapters and then prints, and Bt_ipm prints without saving.
' Bt_openFacture (also reached by Enter in Tx_nf) reloads a saved document by its number. Printing
' copies the grid and totals into a fresh in-memory DataSetDEvis that feeds a Crystal report. Grid
' columns by index are 0 line number, 1 Désignation, 2 tva flag, 3 Quantité, 4 Unité, 5 PrixU, 6
' Montant.
Imports MetroFramework
Public Class BonPour
    ''' <summary>
    ''' Turns the TTC total into words for the report parameter "ml".
    ''' </summary>
    Dim toLeter As New NBToLetter
    ''' <summary>
    ''' Running HT and TVA totals shared by every recalculation; each recalculation resets them and
    ''' rebuilds them from all grid rows.
    ''' </summary>
    Dim som As Double = 0
    Dim somtva As Double = 0

    ''' <summary>
    ''' Suggestions for Tx_nf: column 0 of the HDevis rows that FillBy1 returns for the type "Bon
    ''' Pour".
    ''' </summary>
    Private Function autoComleteTb() As AutoCompleteStringCollection

        Dim data As New DataSetDEvis
        Dim i As Integer
        data.HDevis.Clear()
        Dim reference As New AutoCompleteStringCollection

        Dim takentb As New DataSetDEvisTableAdapters.HDevisTableAdapter
        takentb.FillBy1(data.HDevis, "Bon Pour")
        For i = 0 To data.HDevis.Rows.Count - 1
            reference.Add(Convert.ToString(data.HDevis.Rows(i)(0)))

        Next
        Return reference
    End Function

    ''' <summary>
    ''' Builds the next number as a zero-padded counter, "/" and the current year. The counter is
    ''' one more than the highest prefix among HDevis rows of type "Bon Pour" whose year part equals
    ''' the current year, so numbering restarts at 001 each year. The ID argument is only
    ''' overwritten and returned.
    ''' </summary>
    Public Function incrND(ByVal ID As String) As String
        Dim dataset As New DataSetDEvis
        Dim tableAdapter As New DataSetDEvisTableAdapters.HDevisTableAdapter
        dataset.HDevis.Clear()
        ' The whole HDevis table is loaded, so rows of every type are scanned and then filtered by
        ' Type.
        tableAdapter.Fill(dataset.HDevis)

        Dim maxNum As Integer = 0
        Dim idn As String = Nothing
        Dim abvn As Boolean = False

        ' With an empty table the result is "001/" and the year.
        If dataset.HDevis.Rows.Count = 0 Then
            idn = "0"
            ID = "00" + Val(CDbl(idn) + 1).ToString + "/" & Now.Year
        Else
            Dim i As Integer
            For i = 0 To dataset.HDevis.Rows.Count - 1
                Dim compf As Boolean = dataset.HDevis.Rows(i)("Type").ToString = "Bon Pour"
                ' A number typed without "/" has an empty year part, so it never counts.
                Dim yearf As Double = Val(Split(dataset.HDevis.Rows(i)(0) & "/", "/")(1))
                If (compf And yearf = Now.Year) Then
                    abvn = True
                    ' The counter is the text before the first "/", read with Val, so "012/…"
                    ' counts as 12.
                    If maxNum < Val(Split(dataset.HDevis.Rows(i)("id"), "/")(0)) Then maxNum = Val(Split(dataset.HDevis.Rows(i)("id"), "/")(0))
                End If
            Next

            ' Rows exist but none are "Bon Pour" rows of this year, so the counter restarts at
            ' 001.
            If Not abvn Then
                idn = "0"
                ID = "00" + Val(CDbl(idn) + 1).ToString + "/" & Now.Year
            Else
                idn = maxNum.ToString
                ' Padding goes by the old maximum: 7 gives "008", 9 gives "010", 98 gives "099",
                ' 99 gives "100". A maximum of 0 or less matches no branch and the ID passed in is
                ' returned unchanged.
                If Val(idn) > 0 And Val(idn) < 9 Then
                    ID = "00" + Val(CDbl(idn) + 1).ToString + "/" & Now.Year
                ElseIf Val(idn) >= 9 And Val(idn) < 99 Then
                    ID = "0" + Val(CDbl(idn) + 1).ToString + "/" & Now.Year
                ElseIf Val(idn) >= 99 Then
                    ID = Val(CDbl(idn) + 1).ToString + "/" & Now.Year
                End If
            End If
        End If

        Return ID
    End Function


    ''' <summary>
    ''' Both this handler and Crierundevis_Load handle MyBase.Load, so the client list is filled on
    ''' each.
    ''' </summary>
    Private Sub BonPour_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientTableAdapter.Fill(Me.DataSetDEvis.Client)
    End Sub

    ''' <summary>
    ''' Starts a blank document: clears the grid, observation and totals, sets today's date and
    ''' proposes the next number, which the user may still edit.
    ''' </summary>
    Private Sub Bt_nouv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_nouv.Click
        Me.DTP_DateF.Enabled = True
        Me.DataGridView2.Enabled = True
        Me.ComboBox1.Enabled = True
        Me.Tx_observation.Text = Nothing
        Me.Bt_nouv.Enabled = False
        Me.DataGridView2.Rows.Clear()

        Lb_sommetva.Text = "0.00"
        Lb_sommeht.Text = "0.00"
        Lb_sommettc.Text = "0.00"
        Lb_sommetimbre.Text = "0.00"
        Me.DTP_DateF.Value = Now.Date

        Dim idnd As String = Nothing
        Tx_nf.Text = incrND(idnd)
        Tx_nf.Enabled = True
    End Sub

    ''' <summary>
    ''' Reloads the client list on hover so clients added through Bt_nc appear, then restores the
    ''' earlier selection.
    ''' </summary>
    Private Sub ComboBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseHover
        Dim sel As Object = ComboBox1.SelectedValue
        Me.DataSetDEvis.Client.Clear()
        Me.ClientTableAdapter.Fill(Me.DataSetDEvis.Client)
        If sel IsNot Nothing Then ComboBox1.SelectedValue = sel
    End Sub

    ''' <summary>
    ''' Edits to the tva flag (2), quantity (3) or price (5) run the same recalculation: the row
    ''' amount becomes price × quantity, then HT, TVA and TTC are rebuilt from every row. For
    ''' example, price 100 and quantity 3 give 300; with the tva setting at 0.19 and the flag
    ''' checked, TVA is 57 and TTC 357.
    ''' </summary>
    Private Sub DataGridView2_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEndEdit
        If e.ColumnIndex = 2 Then
            Dim prixua = 0.0
            Dim qt = 0.0
            Try

                ' Both cells empty gives an amount of 0; otherwise the raw cell values are used.
                If DataGridView2.Rows(e.RowIndex).Cells(5).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(3).Value = Nothing Then
                    prixua = 0.0
                    qt = 0.0
                Else
                    prixua = DataGridView2.Rows(e.RowIndex).Cells(5).Value
                    qt = DataGridView2.Rows(e.RowIndex).Cells(3).Value
                End If
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = CDbl(prixua * qt)

                som = 0.0
                somtva = 0

                Dim i As Integer
                For i = 0 To DataGridView2.Rows.Count - 1

                    ' Only lines with a checked tva flag add TVA, at the single rate
                    ' My.Settings.tva.
                    If DataGridView2.Rows(i).Cells(2).Value Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(6).Value * (My.Settings.tva))
                    End If
                    som = som + DataGridView2.Rows(i).Cells(6).Value

                Next


                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)
                Dim _ttc As Double = som + somtva
                ' The stamp is always 0 here, so TTC shown equals HT + TVA.
                Dim stimble As Double = 0.0
                Lb_sommetimbre.Text = FormatNumber(stimble)
                Lb_sommettc.Text = FormatNumber(stimble + _ttc)

            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(6, e.RowIndex))
            End Try
        End If

        If e.ColumnIndex = 5 Then
            Dim prixua = 0.0
            Dim qt = 0.0
            Try
                If DataGridView2.Rows(e.RowIndex).Cells(5).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(3).Value = Nothing Then
                    prixua = 0.0
                    qt = 0.0
                Else
                    prixua = DataGridView2.Rows(e.RowIndex).Cells(5).Value
                    qt = DataGridView2.Rows(e.RowIndex).Cells(3).Value
                End If
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = CDbl(prixua * qt)

                som = 0.0
                somtva = 0

                Dim i As Integer
                For i = 0 To DataGridView2.Rows.Count - 1

                    If DataGridView2.Rows(i).Cells(2).Value Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(6).Value * (My.Settings.tva))
                    End If
                    som = som + DataGridView2.Rows(i).Cells(6).Value

                Next


                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)
                Dim _ttc As Double = som + somtva
                Dim stimble As Double = 0.0
                Lb_sommetimbre.Text = FormatNumber(stimble)
                Lb_sommettc.Text = FormatNumber(stimble + _ttc)

            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(6, e.RowIndex))
            End Try
        End If

        If e.ColumnIndex = 3 Then
            Dim prixua = 0.0
            Dim qt = 0.0
            Try
                If DataGridView2.Rows(e.RowIndex).Cells(5).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(3).Value = Nothing Then
                    prixua = 0.0
                    qt = 0.0
                Else
                    prixua = DataGridView2.Rows(e.RowIndex).Cells(5).Value
                    qt = DataGridView2.Rows(e.RowIndex).Cells(3).Value
                End If
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = CDbl(prixua * qt)

                som = 0.0
                somtva = 0

                Dim i As Integer
                For i = 0 To DataGridView2.Rows.Count - 1

                    If DataGridView2.Rows(i).Cells(2).Value Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(6).Value * (My.Settings.tva))
                    End If
                    som = som + DataGridView2.Rows(i).Cells(6).Value

                Next


                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)
                Dim _ttc As Double = som + somtva
                Dim stimble As Double = 0.0
                Lb_sommetimbre.Text = FormatNumber(stimble)
                Lb_sommettc.Text = FormatNumber(stimble + _ttc)

            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(6, e.RowIndex))
            End Try
        End If

        ' A designation equal to one on any other row is cleared and reported, which keeps
        ' Désignation unique within the document.
        If e.ColumnIndex = 1 Then
            Dim i As Integer
            For i = 0 To DataGridView2.Rows.Count - 1
                If (i <> e.RowIndex) Then
                    If DataGridView2.Rows(i).Cells(1).Value = DataGridView2.Rows(e.RowIndex).Cells(1).Value Then
                        DataGridView2.Rows(e.RowIndex).Cells(1).Value = ""
                        MsgBox("un item est dubliqué....", MsgBoxStyle.Critical, "erreur")
                    End If
                End If
            Next

        End If
    End Sub

    ''' <summary>
    ''' Entering the amount cell recomputes that row and all totals in the same way as CellEndEdit;
    ''' on failure it only zeroes price and quantity.
    ''' </summary>
    Private Sub DataGridView2_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEnter
        If e.ColumnIndex = 6 Then

            Try
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = DataGridView2.Rows(e.RowIndex).Cells(5).Value * DataGridView2.Rows(e.RowIndex).Cells(3).Value

                som = 0.0
                somtva = 0

                Dim i As Integer
                For i = 0 To DataGridView2.Rows.Count - 1
                    If DataGridView2.Rows(i).Cells(2).Value Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(6).Value * (My.Settings.tva))
                    End If
                    som = som + DataGridView2.Rows(i).Cells(6).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)
                Dim _ttc As Double = som + somtva
                Dim stimble As Double = 0.0
                Lb_sommetimbre.Text = FormatNumber(stimble)
                Lb_sommettc.Text = FormatNumber(stimble + _ttc)

            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(3).Value = 0
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Save and print become available only once the grid has had focus.
    ''' </summary>
    Private Sub DataGridView2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.GotFocus
        Me.Button1.Enabled = True
        Me.Bt_ipm.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves and prints. Checks run in order: at least one line besides the grid's new-entry row, a
    ''' client selected, and DevisExiste returning False for this number and type "Bon Pour". Every
    ''' line must then have a designation.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If (DataGridView2.Rows.Count <= 1) Then
            MsgBox("la liste est vide..", MsgBoxStyle.Exclamation, "erreur")
            Exit Sub
        ElseIf (ComboBox1.SelectedIndex = -1) Then
            MsgBox("séléctionnez un client ...!", MsgBoxStyle.Exclamation, "erreur")
            ComboBox1.Focus()
            Exit Sub
        ElseIf DevisExiste(Tx_nf.Text, "Bon Pour") Then
            MsgBox("le bon existe déjà....", MsgBoxStyle.Exclamation, "erreur")
            Exit Sub
        End If

        Dim i As Integer
        ' RowCount − 2 skips the trailing new-entry row, which is never saved or printed.
        For i = 0 To DataGridView2.RowCount - 2
            If (DataGridView2.Rows(i).Cells(1).Value = Nothing) Then
                MsgBox("la designation a la ligne " + (i + 1).ToString + " n'est pas spécifier ...!", MsgBoxStyle.Exclamation, "erreur")
                DataGridView2.Rows(i).Cells(1).Selected = True
                ' Moves the highlight from the current row to the empty designation cell.
                DataGridView2.CurrentRow.Selected = False
                Exit Sub
            End If
        Next
        ' The form is locked before the inserts, and Bt_nouv is enabled so the next document can
        ' be started.
        DataGridView2.Enabled = False
        Tx_nf.Enabled = False
        DTP_DateF.Enabled = False
        Button1.Enabled = False
        Bt_nouv.Enabled = True

        Dim data As New DataSetDEvis
        Dim detailtbAdapt As New DataSetDEvisTableAdapters.DDevisTableAdapter
        Dim encTbAdapt As New DataSetDEvisTableAdapters.HDevisTableAdapter
        ' HT and TVA are read back from the label text, so the labels must hold the totals from
        ' the last recalculation. The final argument is a zero stamp.
        encTbAdapt.Insert(Tx_nf.Text, DTP_DateF.Value.Date, ComboBox1.SelectedValue, Tx_observation.Text, CSng(Lb_sommeht.Text), CSng(Lb_sommetva.Text), "Bon Pour", CSng(0.0))

        For i = 0 To DataGridView2.RowCount - 2
            ' Each line is stored under the same number and type, with the amount from column 6.
            detailtbAdapt.InsertQuery(Tx_nf.Text, DataGridView2.Rows(i).Cells(1).Value, DataGridView2.Rows(i).Cells(5).Value, DataGridView2.Rows(i).Cells(3).Value, CSng(0.0), DataGridView2.Rows(i).Cells(4).Value, DataGridView2.Rows(i).Cells(2).Value, CSng(CDbl(DataGridView2.Rows(i).Cells(6).Value)), "Bon Pour")
            ' The report rows are built in a separate in-memory dataset, so nothing read back from
            ' the database feeds the print.
            data.DataTable2.AddDataTable2Row(DataGridView2.Rows(i).Cells(1).Value, CDbl(DataGridView2.Rows(i).Cells(3).Value), CDbl(DataGridView2.Rows(i).Cells(5).Value), DataGridView2.Rows(i).Cells(4).Value, CDbl((DataGridView2.Rows(i).Cells(6).Value)), CDbl(0.0))
        Next

        ' The report header gets the client's display text and the company settings; address and
        ' phone are joined with a space.
        data.DataTable1.AddDataTable1Row(Tx_nf.Text, Me.DTP_DateF.Value.Date, ComboBox1.Text, CDbl(Lb_sommettc.Text), Tx_observation.Text, "", My.Settings.rs, My.Settings.Addresse + " " + My.Settings.Tel)
        Dim rapp As CrystalDecisions.CrystalReports.Engine.ReportDocument
        ' The checkbox selects the A5 report instead of the standard one; both take the same data
        ' and parameters.
        If (MetroCheckBox1.Checked) Then
            rapp = New A5CrystalBonPour
        Else
            rapp = New CrystalBonPour
        End If

        rapp.SetDataSource(data)
        Dim showr As New FormViewRD
        showr.CrystalReportViewer1.ReportSource = rapp
        ' The amount in words uses the TTC label text, the two currency settings and 2 decimals.
        rapp.SetParameterValue("ml", toLeter.NbEnLettres((Lb_sommettc.Text.ToString), My.Settings.currency, My.Settings.curencyc, 2))
        rapp.SetParameterValue("telc", "")
        rapp.SetParameterValue("mtel", My.Settings.Tel)
        rapp.SetParameterValue("mad", My.Settings.Addresse)
        ' The viewer is shown modally and disposed once closed.
        showr.ShowDialog()
        showr.Dispose()

    End Sub

    ''' <summary>
    ''' Gives Tx_nf suggestions of saved numbers so an existing document can be picked and opened.
    ''' </summary>
    Private Sub Crierundevis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientTableAdapter.Fill(Me.DataSetDEvis.Client)
        Tx_nf.AutoCompleteCustomSource = autoComleteTb()
        Tx_nf.AutoCompleteMode = AutoCompleteMode.Suggest
        Tx_nf.AutoCompleteSource = AutoCompleteSource.CustomSource
    End Sub

    ''' <summary>
    ''' Prints the grid and totals as they stand, with nothing written to the database; it builds
    ''' the same report data and parameters as Button1_Click.
    ''' </summary>
    Private Sub Bt_ipm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_ipm.Click
        Dim data As New DataSetDEvis
        Dim detailtbAdapt As New DataSetDEvisTableAdapters.DDevisTableAdapter
        Dim encTbAdapt As New DataSetDEvisTableAdapters.HDevisTableAdapter
        Dim _ej As Integer
        For _ej = 0 To DataGridView2.RowCount - 2
            data.DataTable2.AddDataTable2Row(DataGridView2.Rows(_ej).Cells(1).Value, CDbl(DataGridView2.Rows(_ej).Cells(3).Value), CDbl(DataGridView2.Rows(_ej).Cells(5).Value), DataGridView2.Rows(_ej).Cells(4).Value, CDbl(DataGridView2.Rows(_ej).Cells(6).Value), CDbl(0.0))
        Next

        data.DataTable1.AddDataTable1Row(Tx_nf.Text, Me.DTP_DateF.Value.Date, ComboBox1.Text, CDbl(Lb_sommettc.Text), Tx_observation.Text, "", My.Settings.rs, My.Settings.Addresse + " " + My.Settings.Tel)
        Dim rapp As CrystalDecisions.CrystalReports.Engine.ReportDocument
        If (MetroCheckBox1.Checked) Then
            rapp = New A5CrystalBonPour
        Else
            rapp = New CrystalBonPour
        End If

        rapp.SetDataSource(data)
        Dim showr As New FormViewRD
        showr.CrystalReportViewer1.ReportSource = rapp
        rapp.SetParameterValue("ml", toLeter.NbEnLettres((Lb_sommettc.Text.ToString), My.Settings.currency, My.Settings.curencyc, 2))
        rapp.SetParameterValue("telc", "")
        rapp.SetParameterValue("mtel", My.Settings.Tel)
        rapp.SetParameterValue("mad", My.Settings.Addresse)
        showr.ShowDialog()
        showr.Dispose()

    End Sub

    ''' <summary>
    ''' While a cell is being edited, its text box gets suggestions: saved designations for column
    ''' 1, saved units for column 4. The header text must match exactly. The source is rebuilt on
    ''' every edit, so it includes lines saved moments earlier.
    ''' </summary>
    Private Sub DataGridView2_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView2.EditingControlShowing
        If DataGridView2.CurrentCell.ColumnIndex = 1 Then
            Dim hdra As String = DataGridView2.Columns(1).HeaderText
            If hdra.Equals("Désignation") Then
                Dim tb As TextBox = TryCast(e.Control, TextBox)
                If tb IsNot Nothing Then
                    tb.AutoCompleteMode = AutoCompleteMode.Suggest
                    tb.AutoCompleteSource = AutoCompleteSource.CustomSource
                    tb.AutoCompleteCustomSource = autoComleteTb1()
                End If
            End If
        End If

        If DataGridView2.CurrentCell.ColumnIndex = 4 Then
            Dim hdra As String = DataGridView2.Columns(4).HeaderText
            If hdra.Equals("Unité") Then
                Dim tb As TextBox = TryCast(e.Control, TextBox)
                If tb IsNot Nothing Then
                    tb.AutoCompleteMode = AutoCompleteMode.Suggest
                    tb.AutoCompleteSource = AutoCompleteSource.CustomSource
                    tb.AutoCompleteCustomSource = autoComleteTbU()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Column 1 (designation) of every DDevis row, of any type; repeated values are added each time
    ''' they occur.
    ''' </summary>
    Private Function autoComleteTb1() As AutoCompleteStringCollection

        Dim data As New DataSetDEvis
        Dim i As Integer
        data.DDevis.Clear()
        Dim reference As New AutoCompleteStringCollection

        Dim takentb As New DataSetDEvisTableAdapters.DDevisTableAdapter
        takentb.Fill(data.DDevis)
        For i = 0 To data.DDevis.Rows.Count - 1
            reference.Add(Convert.ToString(data.DDevis.Rows(i)(1)))
        Next
        Return reference
    End Function

    ''' <summary>
    ''' Same as autoComleteTb1 but with column 5, the unit.
    ''' </summary>
    Private Function autoComleteTbU() As AutoCompleteStringCollection

        Dim data As New DataSetDEvis
        Dim i As Integer
        data.DDevis.Clear()
        Dim reference As New AutoCompleteStringCollection

        Dim takentb As New DataSetDEvisTableAdapters.DDevisTableAdapter
        takentb.Fill(data.DDevis)
        For i = 0 To data.DDevis.Rows.Count - 1
            reference.Add(Convert.ToString(data.DDevis.Rows(i)(5)))
        Next

        Return reference
    End Function

    ''' <summary>
    ''' Opens the client-entry form; the new client shows up in ComboBox1 after the hover refresh.
    ''' </summary>
    Private Sub Bt_nc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_nc.Click
        ajouterncl.Show()
    End Sub

    ''' <summary>
    ''' Loads the "Bon Pour" whose number is in Tx_nf. The grid is cleared first, so an unknown
    ''' number leaves an empty grid and the other fields unchanged.
    ''' </summary>
    Private Sub Bt_openFacture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_openFacture.Click

        DataGridView2.Rows.Clear()
        Dim data As New DataSetDEvis
        Dim tablaydptEn As New DataSetDEvisTableAdapters.HDevisTableAdapter
        Dim tableaydptDt As New DataSetDEvisTableAdapters.DDevisTableAdapter

        data.HDevis.Clear()
        tablaydptEn.FillBy(data.HDevis, Tx_nf.Text, "Bon Pour")
        If (data.HDevis.Rows.Count <> 0) Then
            ' Header columns by position: 1 date, 2 client id, 3 observation, 4 HT, 5 TVA.
            Me.DTP_DateF.Value = data.HDevis.Rows(0)(1)
            Me.ComboBox1.SelectedValue = data.HDevis.Rows(0)(2)
            Me.Tx_observation.Text = data.HDevis.Rows(0)(3)

            Me.Lb_sommeht.Text = FormatNumber(data.HDevis.Rows(0)(4))
            Me.Lb_sommetva.Text = FormatNumber(data.HDevis.Rows(0)(5))
            ' TTC is rebuilt as HT + TVA, matching the zero stamp used when saving.
            Me.Lb_sommettc.Text = FormatNumber(data.HDevis.Rows(0)(4) + data.HDevis.Rows(0)(5))
            data.DDevis.Clear()
            tableaydptDt.FillBy(data.DDevis, Tx_nf.Text, "Bon Pour")

            Dim _ej As Integer
            For _ej = 0 To data.DDevis.Rows.Count - 1
                ' Lines are renumbered from 1 and placed in the grid's column order.
                Me.DataGridView2.Rows.Add(_ej + 1, data.DDevis.Rows(_ej)("Désignation"), data.DDevis.Rows(_ej)("tva"), data.DDevis.Rows(_ej)("Quantité"), data.DDevis.Rows(_ej)("Unité"), data.DDevis.Rows(_ej)("PrixU"), data.DDevis.Rows(_ej)("Montant"))
            Next
            Me.ComboBox1.Enabled = True
            Me.DTP_DateF.Enabled = True
            Me.DataGridView2.Enabled = True

            ' Printing is enabled right away; saving waits for the grid to take focus. Saving
            ' again would stop on the "already exists" check.
            Me.Bt_ipm.Enabled = True
            Me.Bt_nouv.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter in the number box opens that document; the handler ignores its arguments, so Nothing
    ''' is passed for both.
    ''' </summary>
    Private Sub Tx_nf_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tx_nf.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            Bt_openFacture_Click(Nothing, Nothing)
        End If
    End Sub
End Class
