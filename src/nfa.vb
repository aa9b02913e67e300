' Runs an invoice-entry form backed by a SQL Server Compact dataset. It proposes the next invoice
' number, lets the user enter line items in DataGridView2, keeps line, VAT, duty, stamp and grand
' totals in labels, and saves or reopens an invoice by its number. Line edits go through
' CellEndEdit, which recomputes the edited row's total in column 9 and then rebuilds every total
' from all rows, holding the running sums in the shared fields som, somtva and somtax. Saving
' writes one Factures row from the label texts and then one DFactures row per grid line, both
' keyed by the text in Tx_nf; opening an invoice reverses that mapping. Suggestion lists are
' rebuilt from the database or settings when they are needed, and a chain of fifteen timers cycles
' pages in WebBrowser1.
Imports System.Data.SqlServerCe
Public Class nfa
    ''' <summary>
    ''' The three sums are shared by every recompute block in CellEndEdit and CellEnter. Each block
    ''' zeroes them before summing, so they hold a meaningful value only right after a recompute,
    ''' and nothing outside those blocks reads them.
    ''' </summary>
    Private som As Double = 0
    Private somtva As Double = 0
    Private somtax As Double = 0

    ''' <summary>
    ''' Loads the whole Factures table into a new dataset and returns the first column of every row
    ''' as text, in table order. Duplicates are kept, and an empty table gives an empty list. It is
    ''' called only on load, so numbers saved later are not suggested until the form is opened
    ''' again.
    ''' </summary>
    Private Function autoComleteNFacture() As AutoCompleteStringCollection
        Dim facstable As New FacturationDataSet
        Dim facsta As New FacturationDataSetTableAdapters.FacturesTableAdapter
        facsta.Fill(facstable.Factures)
        Dim liste3 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        For i = 0 To facstable.Factures.Rows.Count - 1
            liste3.Add(Convert.ToString(facstable.Factures.Rows(i).Item(0)))
        Next
        Return liste3
    End Function
    ''' <summary>
    ''' Returns the next number for the current year as digits, "/", then the year, padded with
    ''' zeros to three digits below 100. Only stored numbers whose part after the first "/" equals
    ''' the current year count; the highest part before it is taken and one is added. The ID
    ''' argument is overwritten by whichever branch matches, and it is returned as passed only when
    ''' rows from this year exist but the highest number among them is 0.
    ''' </summary>
    Public Function incrNF(ByVal ID As String) As String
        Dim dt As New FacturationDataSet
        Dim daD As New FacturationDataSetTableAdapters.FacturesTableAdapter
        dt.Factures.Clear()
        daD.Fill(dt.Factures)


        Dim inc As String
        Dim imax As Integer
        imax = 0
        inc = Nothing
        ' Set as soon as any stored number from the current year is seen; it decides between
        ' restarting at 001 and continuing from imax.
        Dim y As Boolean = False
        If dt.Factures.Rows.Count = 0 Then
            inc = "0"
            ' inc holds the string "0", and VB adds a numeric string to a number arithmetically,
            ' so "0" + 1 is 1 and the result is "001/" followed by the current year.
            ID = "00" & Val(inc + 1).ToString & "/" & Now.Year
        Else
            For i = 0 To dt.Factures.Rows.Count - 1
                ' A number typed without "/" has an empty year part, so it never counts.
                Dim year As Double = Val(Split(dt.Factures.Rows(i).Item(0).ToString & "/", "/")(1))
                If year = Now.Year Then
                    y = True
                    ' Val reads only the leading digits, so a stored "012" gives 12 and the zero
                    ' padding does not affect which number is highest.
                    If imax < Val(Split(dt.Factures.Rows(i).Item("id"), "/")(0)) Then
                        imax = Val(Split(dt.Factures.Rows(i).Item("id"), "/")(0))
                    End If
                End If
            Next
            ' When no row belongs to this year, numbering restarts at 001, even if earlier years
            ' reached higher numbers.
            If y = False Then
                inc = "0"
                ID = "00" & Val(inc + 1).ToString & "/" & Now.Year
            Else
                inc = imax.ToString
                ' Worked values: a highest of 7 gives "008", 8 gives "009", 9 gives "010", 99
                ' gives "100" and 120 gives "121". The bounds on inc choose how many zeros to
                ' prefix, so the result keeps three digits until it passes 999.
                If Val(inc) > 0 And Val(inc) < 9 Then
                    ID = "00" & Val(inc + 1).ToString & "/" & Now.Year
                ElseIf Val(inc) >= 9 And Val(inc) < 99 Then
                    ID = "0" & Val(inc + 1).ToString & "/" & Now.Year
                ElseIf Val(inc) >= 99 Then
                    ID = Val(inc + 1).ToString & "/" & Now.Year
                End If
            End If

        End If

        Return ID
    End Function
    ''' <summary>
    ''' The next number is put in Tx_nf before the client list is filled and the number suggestions
    ''' are attached. Typing in Tx_nf lists stored numbers, and pressing Enter there opens the
    ''' chosen invoice through Tx_nf_KeyDown.
    ''' </summary>
    Private Sub NFacture_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ID As String = Nothing
        Tx_nf.Text = incrNF(ID)
        Me.ClientTableAdapter.Fill(Me.FacturationDataSet.Client)
        Tx_nf.AutoCompleteCustomSource = autoComleteNFacture()
        Tx_nf.AutoCompleteMode = AutoCompleteMode.Suggest
        Tx_nf.AutoCompleteSource = AutoCompleteSource.CustomSource

        ' Starts the page rotation that the timers continue. Script errors from the loaded pages
        ' are suppressed so that they raise no dialogs.
        WebBrowser1.Navigate("http://ads.example/ads5.html")
        WebBrowser1.ScriptErrorsSuppressed = True
    End Sub
    ''' <summary>
    ''' Offers the single rate from My.Settings.tva as text. A picked value still goes through the
    ''' percentage rule in CellEndEdit when the edit ends.
    ''' </summary>
    Private Function autoComleteTva() As AutoCompleteStringCollection
        Dim liste3 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        liste3.Add(Convert.ToString(My.Settings.tva))
        Return liste3
    End Function
    ''' <summary>
    ''' Offers both configured duty rates, My.Settings.tax and My.Settings.tax1, as text.
    ''' </summary>
    Private Function autoComleteTax() As AutoCompleteStringCollection
        Dim liste3 As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        liste3.Add(Convert.ToString(My.Settings.tax))
        liste3.Add(Convert.ToString(My.Settings.tax1))
        Return liste3
    End Function

    ''' <summary>
    ''' Attaches a column-specific suggestion list to the grid's text editing control each time a
    ''' cell edit starts. A column is handled only when both its index and its header text match, so
    ''' moving a column or changing its header text drops its suggestions. TryCast gives Nothing for
    ''' an editing control that is not a TextBox, and such a control is left alone.
    ''' </summary>
    Private Sub DataGridView2_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView2.EditingControlShowing
        ' Column 3, the VAT rate, is offered the configured VAT rate.
        If DataGridView2.CurrentCell.ColumnIndex = 3 Then
            Dim headerT As String = DataGridView2.Columns(3).HeaderText
            If headerT.Equals("ق ض") Then
                Dim tb As TextBox = TryCast(e.Control, TextBox)
                If tb IsNot Nothing Then
                    tb.AutoCompleteMode = AutoCompleteMode.Suggest
                    tb.AutoCompleteSource = AutoCompleteSource.CustomSource
                    tb.AutoCompleteCustomSource = autoComleteTva()
                End If
            End If
        End If
        ' Column 5, the duty rate, is offered both configured duty rates.
        If DataGridView2.CurrentCell.ColumnIndex = 5 Then
            Dim headerT As String = DataGridView2.Columns(5).HeaderText
            If headerT.Equals("ق ر") Then
                Dim tb As TextBox = TryCast(e.Control, TextBox)
                If tb IsNot Nothing Then
                    tb.AutoCompleteMode = AutoCompleteMode.Suggest
                    tb.AutoCompleteSource = AutoCompleteSource.CustomSource
                    tb.AutoCompleteCustomSource = autoComleteTax()
                End If
            End If
        End If
        ' Column 1, the description, is offered every description already saved in DFactures.
        If DataGridView2.CurrentCell.ColumnIndex = 1 Then
            Dim headerT As String = DataGridView2.Columns(1).HeaderText
            If headerT.Equals("التفصيل") Then
                Dim tb As TextBox = TryCast(e.Control, TextBox)
                If tb IsNot Nothing Then
                    tb.AutoCompleteMode = AutoCompleteMode.Suggest
                    tb.AutoCompleteSource = AutoCompleteSource.CustomSource
                    tb.AutoCompleteCustomSource = autoComleteTb1()
                End If
            End If
        End If
        ' Column 7, the unit, is offered every unit already saved in DFactures.
        If DataGridView2.CurrentCell.ColumnIndex = 7 Then
            Dim headerT As String = DataGridView2.Columns(7).HeaderText
            If headerT.Equals("الوحدة") Then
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
    ''' Re-reads the whole DFactures table on every call, so descriptions saved since the form
    ''' opened are also offered. Item 1 is the field that the save routine writes from grid column
    ''' 1, and a description saved on several lines is added several times.
    ''' </summary>
    Private Function autoComleteTb1() As AutoCompleteStringCollection
        Dim dt As New FacturationDataSet
        dt.DFactures.Clear()
        Dim liste3 As New AutoCompleteStringCollection
        Dim dtc As New FacturationDataSetTableAdapters.DFacturesTableAdapter
        dtc.Fill(dt.DFactures)
        For i = 0 To dt.DFactures.Rows.Count - 1
            liste3.Add(Convert.ToString(dt.DFactures.Rows(i).Item(1)))
        Next
        Return liste3
    End Function
    ''' <summary>
    ''' Same full re-read as autoComleteTb1, but it takes item 5, the field that the save routine
    ''' writes from grid column 7.
    ''' </summary>
    Private Function autoComleteTbU() As AutoCompleteStringCollection
        Dim dt As New FacturationDataSet
        dt.DFactures.Clear()
        Dim liste3 As New AutoCompleteStringCollection
        Dim dtc As New FacturationDataSetTableAdapters.DFacturesTableAdapter
        dtc.Fill(dt.DFactures)
        For i = 0 To dt.DFactures.Rows.Count - 1
            liste3.Add(Convert.ToString(dt.DFactures.Rows(i).Item(5)))
        Next
        Return liste3
    End Function
    ''' <summary>
    ''' Shows the clientar form without waiting for it to close. New clients appear in ComboBox1
    ''' only after the refresh in ComboBox1_MouseHover.
    ''' </summary>
    Private Sub Bt_nc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_nc.Click
        clientar.Show()
    End Sub

    ''' <summary>
    ''' Re-reads the Client table whenever the pointer rests on ComboBox1, so clients added since
    ''' the last fill become selectable. The selected value is saved first because clearing the
    ''' bound table drops the selection, and it is restored only when there was one.
    ''' </summary>
    Private Sub ComboBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseHover
        Dim sel As Object = ComboBox1.SelectedValue
        Me.FacturationDataSet.Client.Clear()
        Me.ClientTableAdapter.Fill(Me.FacturationDataSet.Client)
        If sel IsNot Nothing Then ComboBox1.SelectedValue = sel
    End Sub

    ''' <summary>
    ''' Saves the invoice on screen. The checks run in order: at least one real line, a payment
    ''' method, a client, and a number not already stored. The grid's empty new-entry row makes the
    ''' count 1 when no line has been entered. The first check that fails shows its message and
    ''' stops the save. After that the form is locked, the Factures row is inserted, and then one
    ''' DFactures row is inserted per grid line.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.DataGridView2.Rows.Count <= 1 Then
            MsgBox("قائمة العروض فارغة.....", MsgBoxStyle.Exclamation, "خطأ")
            Return
        End If
        If Me.ComboBox2.SelectedIndex = -1 Then
            MsgBox("إختر طريقة تسديد الفاتورة", MsgBoxStyle.Exclamation, "خطأ")
            Me.ComboBox2.Focus()
            Return
        End If
        If Me.ComboBox1.SelectedIndex = -1 Then
            MsgBox("إختر عميل ", MsgBoxStyle.Exclamation, "خطأ")
            Me.ComboBox1.Focus()
            Return
        End If

        If FactureExiste(Trim(Me.Tx_nf.Text)) Then
            MsgBox("الفاتورة موجودة", MsgBoxStyle.Exclamation, "خطأ")
            Return
        End If

        ' Controls are locked before any insert. Bt_nouv becomes the way back to an editable new
        ' invoice, and Button1 comes back on only when the grid gets focus, through
        ' DataGridView2_GotFocus.
        DataGridView2.Enabled = False
        Me.Tx_nf.Enabled = False
        Me.DTP_dateCheque.Enabled = False
        Me.DTP_DateF.Enabled = False
        Me.Tx_ncheque.Enabled = False

        Me.Button1.Enabled = False
        Me.Bt_nouv.Enabled = True

        'insert facture table
        Dim DSf As New FacturationDataSet
        Dim DTdf As New FacturationDataSetTableAdapters.DFacturesTableAdapter
        Dim fcd As New FacturationDataSetTableAdapters.FacturesTableAdapter

        ' Totals are read back from the label texts, not from som, somtva and somtax, so the
        ' labels must hold the last recompute. The seventh value is always 0, and the cheque
        ' number and date are written even when their controls are disabled.
        fcd.Insert(Tx_nf.Text, Me.DTP_DateF.Value.Date, CSng(Lb_sommeht.Text), ComboBox1.SelectedValue, Lb_sommetva.Text, Lb_sommetimbre.Text, System.Convert.ToInt32(0), ComboBox2.SelectedItem.ToString, Tx_ncheque.Text, CDate(DTP_dateCheque.Value.Date), Tx_bcomd.Text, Lb_mtax.Text)

        ' RowCount - 2 stops before the last row, which is the empty new-entry row; with 3 lines
        ' entered, RowCount is 4 and i runs from 0 to 2. Fields are written as description,
        ' quantity, price, line total, unit, VAT box, duty box, VAT rate and duty rate, the order
        ' that Bt_openFacture reads back, so a change to one routine must be matched in the other.
        ' CBool turns an untouched checkbox, whose value is Nothing, into False.
        For i As Integer = 0 To (DataGridView2.RowCount - 2)
            DTdf.Insert(Tx_nf.Text, DataGridView2.Rows(i).Cells(1).Value, CSng(DataGridView2.Rows(i).Cells(6).Value), CSng(DataGridView2.Rows(i).Cells(8).Value), CSng(DataGridView2.Rows(i).Cells(9).Value), Convert.ToString(DataGridView2.Rows(i).Cells(7).Value), CBool(DataGridView2.Rows(i).Cells(2).Value), CBool(DataGridView2.Rows(i).Cells(4).Value), DataGridView2.Rows(i).Cells(3).Value, DataGridView2.Rows(i).Cells(5).Value)
        Next
        MsgBox("العملية تمت بنجاح", MsgBoxStyle.Information, "تأكيد")
    End Sub

    ''' <summary>
    ''' Loads a stored invoice by the trimmed number in Tx_nf. When FillBy finds no Factures row, a
    ''' message is shown and the grid keeps its current lines. Otherwise the grid is rebuilt from
    ''' the DFactures rows, and the stored header fields fill the controls and the total labels.
    ''' Column 0 of each rebuilt row gets its position, starting at 1.
    ''' </summary>
    Private Sub Bt_openFacture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_openFacture.Click
        Dim DS As New FacturationDataSet
        Dim DT As New FacturationDataSetTableAdapters.FacturesTableAdapter
        DT.FillBy(DS.Factures, Trim(Me.Tx_nf.Text).ToString)

        If DS.Factures.Rows.Count = 0 Then
            MsgBox("الفاتورة غير موجودة", MsgBoxStyle.Exclamation, "خطأ")
            Return
        End If
        ' Clearing happens only after the invoice is found, so an unknown number leaves the lines
        ' on screen untouched.
        DataGridView2.Rows.Clear()

        Dim DTd As New FacturationDataSetTableAdapters.DFacturesTableAdapter
        DTd.FillBy(DS.DFactures, Trim(Me.Tx_nf.Text).ToString)

        For i As Integer = 0 To (DS.DFactures.Rows.Count - 1)
            ' Stored fields map back to grid columns 1 to 8 from items 1, 6, 8, 7, 9, 2, 5 and 3.
            ' M is taken from item 4, the stored total, so any unit multiplier is kept.
            Me.DataGridView2.Rows.Add(i + 1, DS.DFactures.Rows(i).Item(1), DS.DFactures.Rows(i).Item(6), DS.DFactures.Rows(i).Item(8), DS.DFactures.Rows(i).Item(7), DS.DFactures.Rows(i).Item(9), DS.DFactures.Rows(i).Item(2), DS.DFactures.Rows(i).Item(5), DS.DFactures.Rows(i).Item(3), DS.DFactures.Rows(i).Item(4))
        Next
        ' Item 5 is the stamp amount saved from Lb_sommetimbre. A nonzero stamp shows and ticks
        ' CheckBox1, so later recomputes keep charging a stamp.
        If (Not DS.Factures.Rows(0).Item(5) = 0) Then
            CheckBox1.Checked = True
            CheckBox1.Visible = True
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
            CheckBox1.Visible = False
        End If
        DataGridView2.Enabled = True
        ComboBox2.Enabled = True
        Tx_ncheque.Enabled = True
        ComboBox1.Enabled = True
        DTP_DateF.Enabled = True
        DTP_dateCheque.Enabled = True

        ' When this assignment changes the selection, ComboBox2_SelectedIndexChanged runs and
        ' hides and unticks CheckBox1 again unless the stored payment is "نقدا". It also enables
        ' or disables the cheque fields to match.
        ComboBox2.SelectedItem = DS.Factures.Rows(0).Item(7)
        Tx_ncheque.Text = DS.Factures.Rows(0).Item(8)
        DTP_DateF.Value = CDate(DS.Factures.Rows(0).Item(1))
        DTP_dateCheque.Value = CDate(DS.Factures.Rows(0).Item(9))
        ComboBox1.SelectedValue = DS.Factures.Rows(0).Item(3)
        ' The labels show the stored amounts, not a recompute from the loaded lines. They change
        ' only on the next edit that triggers a recompute.
        Lb_sommeht.Text = FormatNumber(DS.Factures.Rows(0).Item(2))
        ' TTC here is items 2 + 5 + 4 + 11. Item 11, which the save writes from Lb_mtax, is
        ' shown again in Lb_mtax.
        Lb_sommettc.Text = FormatNumber((DS.Factures.Rows(0).Item(2) + DS.Factures.Rows(0).Item(5) + DS.Factures.Rows(0).Item(4) + DS.Factures.Rows(0).Item(11)))
        Lb_mtax.Text = FormatNumber(DS.Factures.Rows(0).Item(11))
        Lb_sommetimbre.Text = FormatNumber(DS.Factures.Rows(0).Item(5))
        Lb_sommetva.Text = FormatNumber(DS.Factures.Rows(0).Item(4))
        Me.Tx_bcomd.Enabled = True
        Tx_bcomd.Text = DS.Factures.Rows(0).Item(10)
    End Sub
    ''' <summary>
    ''' Enables the cheque number and date only for "صك بنكي", and shows CheckBox1 only for "نقدا".
    ''' Leaving "نقدا" also unticks CheckBox1, which sets the stamp to 0 on the next recompute.
    ''' Choosing it shows the box but leaves it unticked. With no selection, as Bt_nouv sets,
    ''' SelectedItem is Nothing and compares unequal to both strings, so both groups are turned off.
    ''' Totals are not recomputed here.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If Not ComboBox2.SelectedItem = "صك بنكي" Then
            Tx_ncheque.Enabled = False
            Me.DTP_dateCheque.Enabled = False
        Else
            Tx_ncheque.Enabled = True
            Me.DTP_dateCheque.Enabled = True
        End If
        If Not ComboBox2.SelectedItem = "نقدا" Then
            CheckBox1.Visible = False
            CheckBox1.Checked = False
        Else
            CheckBox1.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Handles every finished cell edit, choosing the work by column. Columns 3 and 5 normalise
    ''' rates, columns 2, 4, 6, 7 and 8 recompute the row total and all totals, and column 1 rejects
    ''' a duplicate description. The five recompute blocks and the one in CellEnter are copies of
    ''' each other, so a formula change must be made in all six.
    ''' </summary>
    Private Sub DataGridView2_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEndEdit
        ' A column-3 value from 1 to below 100 is taken as a percentage, so 19 becomes 0.19; a
        ' value below 1 is kept as already converted, and 100 and above is kept as typed. When the
        ' VAT box in column 2 is unticked, the rate is cleared. Ending
        ' an edit in column 3 or 5 does not refresh the totals; they update on the next edit in
        ' columns 2, 4, 6, 7 or 8, or on entering column 9.
        If e.ColumnIndex = 3 Then
            ' An untouched checkbox holds Nothing, which compares as False here, so its rate is
            ' cleared just as for an unticked box.
            If DataGridView2.Rows(e.RowIndex).Cells(2).Value = True Then
                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(3).Value) Then
                    If DataGridView2.Rows(e.RowIndex).Cells(3).Value >= 1 And DataGridView2.Rows(e.RowIndex).Cells(3).Value < 100 Then
                        DataGridView2.Rows(e.RowIndex).Cells(3).Value = DataGridView2.Rows(e.RowIndex).Cells(3).Value / 100
                    End If
                End If
            Else
                DataGridView2.Rows(e.RowIndex).Cells(3).Value = ""
            End If


        End If

        ' When the duty box in column 4 is unticked, or the rate is not a number, the duty rate is
        ' cleared.
        If e.ColumnIndex = 5 Then
            If DataGridView2.Rows(e.RowIndex).Cells(4).Value = True Then
                If Not IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(5).Value) Then
                    DataGridView2.Rows(e.RowIndex).Cells(5).Value = ""
                End If
            Else
                DataGridView2.Rows(e.RowIndex).Cells(5).Value = ""

            End If
        End If


        ' Recompute after the VAT box of a row is ticked or unticked.
        If e.ColumnIndex = 2 Then
            ' somtax is zeroed only here, before the Try, while som and somtva are zeroed again
            ' just before the loop; all three start from 0 on each pass.
            somtax = 0
            somtva = 0

            Dim PU As Double = 0
            Dim Quantite As Double = 0
            Dim UT As Double = 0

            Try
                ' When price, quantity and column 7 are all empty, the row total becomes 0.
                ' Otherwise price and quantity are converted as they stand: an empty cell converts
                ' to 0, while text that is not a number throws and is handled by the Catch.
                If DataGridView2.Rows(e.RowIndex).Cells(8).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(6).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(7).Value = Nothing Then
                    PU = 0
                    Quantite = 0
                    UT = 0
                Else
                    PU = DataGridView2.Rows(e.RowIndex).Cells(8).Value
                    Quantite = DataGridView2.Rows(e.RowIndex).Cells(6).Value
                End If

                ' Column 7 multiplies the row only when it holds a number. With price 250 and
                ' quantity 4, the total is 2000 when column 7 holds 2, and 1000 when it holds a
                ' word or is empty.
                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(7).Value) Then
                    UT = DataGridView2.Rows(e.RowIndex).Cells(7).Value
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = PU * Quantite * UT
                Else
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = PU * Quantite
                End If
                ' Totals are rebuilt from every row, including the empty new-entry row, whose
                ' blank cells add nothing. VAT for a row is M times the rate in column 3, or
                ' My.Settings.tva when that cell is not numeric. Duty for a row is quantity (6)
                ' times the rate in column 5, or My.Settings.tax, times column 7 when numeric, else
                ' 1. For example, M 1000 at 0.19 adds 190, and quantity 10 at rate 5 with 2 in column
                ' 7 adds 100 of duty.
                som = 0
                somtva = 0
                For i As Integer = 0 To DataGridView2.Rows.Count() - 1
                    If DataGridView2.Rows(i).Cells(2).Value And Not IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(9).Value * My.Settings.tva)
                    ElseIf DataGridView2.Rows(i).Cells(2).Value And IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(9).Value * DataGridView2.Rows(i).Cells(3).Value)
                    End If
                    If DataGridView2.Rows(i).Cells(4).Value And Not IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax = somtax + (DataGridView2.Rows(i).Cells(6).Value * My.Settings.tax * unitF(DataGridView2.Rows(i).Cells(7).Value))
                    ElseIf DataGridView2.Rows(i).Cells(4).Value And IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax = somtax + (DataGridView2.Rows(i).Cells(6).Value * DataGridView2.Rows(i).Cells(5).Value * unitF(DataGridView2.Rows(i).Cells(7).Value))
                    End If
                    som = som + DataGridView2.Rows(i).Cells(9).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)

                Lb_sommetva.Text = FormatNumber(somtva)
                Dim stc As Double = som + somtva + somtax
                Dim stimbre As Double = 0

                ' A stamp is charged only when the payment is "نقدا" and CheckBox1 is ticked. At
                ' 250000 or more it is fixed at 2500, above 2000 it is 1 percent, and at 2000 or
                ' less it is 20. For example, 300000 gives 2500, 50000 gives 500 and 2000 gives
                ' 20. The base stc already includes the duty.
                If ComboBox2.SelectedItem = "نقدا" Then
                    If CheckBox1.Checked = True Then
                        If stc >= 250000 Then
                            stimbre = 2500
                        ElseIf stc < 250000 And stc > 2000 Then
                            stimbre = stc * 0.01
                        Else : stimbre = 20
                        End If
                    Else : stimbre = 0
                    End If
                Else : stimbre = 0
                End If

                Lb_sommetimbre.Text = FormatNumber(stimbre)
                ' The grand total is stc plus the stamp. A line sum of 10000 with VAT 1900 and
                ' duty 100 makes stc 12000, and a ticked cash stamp of 120 then gives 12120.
                Lb_sommettc.Text = FormatNumber((stimbre + stc))
                Lb_mtax.Text = FormatNumber(somtax)


            Catch ex As Exception
                ' Any conversion failure ends up here, whether it comes from the edited row or
                ' from any row in the loop. The price and quantity of the edited row are set to 0,
                ' and the column-9 recompute sets its M to 0 and rewrites the total labels.
                DataGridView2.Rows(e.RowIndex).Cells(8).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = 0
                ' CellEnter's own Catch only zeroes the cells and does not call back, so this
                ' retry runs at most once per failed edit.
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(9, e.RowIndex))
            End Try
        End If

        ' Copy of the column-2 recompute, run after the unit price in column 8 changes.
        If e.ColumnIndex = 8 Then
            somtax = 0
            somtva = 0
            Dim PU As Double = 0
            Dim Quantite As Double = 0
            Dim UT As Double = 0

            Try
                If DataGridView2.Rows(e.RowIndex).Cells(8).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(6).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(7).Value = Nothing Then
                    PU = 0
                    Quantite = 0
                    UT = 0
                Else
                    PU = DataGridView2.Rows(e.RowIndex).Cells(8).Value
                    Quantite = DataGridView2.Rows(e.RowIndex).Cells(6).Value
                End If

                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(7).Value) Then
                    UT = DataGridView2.Rows(e.RowIndex).Cells(7).Value
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = PU * Quantite * UT
                Else
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = PU * Quantite
                End If

                som = 0
                somtva = 0
                For i As Integer = 0 To DataGridView2.Rows.Count() - 1
                    If DataGridView2.Rows(i).Cells(2).Value And Not IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(9).Value * My.Settings.tva)
                    ElseIf DataGridView2.Rows(i).Cells(2).Value And IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(9).Value * DataGridView2.Rows(i).Cells(3).Value)
                    End If
                    If DataGridView2.Rows(i).Cells(4).Value And Not IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax = somtax + (DataGridView2.Rows(i).Cells(6).Value * My.Settings.tax * unitF(DataGridView2.Rows(i).Cells(7).Value))
                    ElseIf DataGridView2.Rows(i).Cells(4).Value And IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax = somtax + (DataGridView2.Rows(i).Cells(6).Value * DataGridView2.Rows(i).Cells(5).Value * unitF(DataGridView2.Rows(i).Cells(7).Value))
                    End If
                    som = som + DataGridView2.Rows(i).Cells(9).Value
                Next
                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)
                Dim stc As Double = som + somtva + somtax
                Dim stimbre As Double = 0
                If ComboBox2.SelectedItem = "نقدا" Then
                    If CheckBox1.Checked = True Then
                        If stc >= 250000 Then
                            stimbre = 2500
                        ElseIf stc < 250000 And stc > 2000 Then
                            stimbre = stc * 0.01
                        Else
                            stimbre = 20
                        End If
                    Else
                        stimbre = 0
                    End If
                Else : stimbre = 0
                End If
                Lb_sommetimbre.Text = FormatNumber(stimbre)
                Lb_sommettc.Text = FormatNumber((stimbre + stc))
                Lb_mtax.Text = FormatNumber(somtax)
            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(8).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(9, e.RowIndex))
            End Try
        End If

        ' Copy of the column-2 recompute, run after the quantity in column 6 changes; quantity
        ' also feeds the duty sum directly.
        If e.ColumnIndex = 6 Then
            somtax = 0
            somtva = 0
            Dim PU As Double = 0
            Dim Quantite As Double = 0
            Dim UT As Double = 0
            Try
                If DataGridView2.Rows(e.RowIndex).Cells(8).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(6).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(7).Value = Nothing Then
                    PU = 0
                    Quantite = 0
                    UT = 0
                Else
                    PU = DataGridView2.Rows(e.RowIndex).Cells(8).Value
                    Quantite = DataGridView2.Rows(e.RowIndex).Cells(6).Value
                End If

                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(7).Value) Then
                    UT = DataGridView2.Rows(e.RowIndex).Cells(7).Value
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = PU * Quantite * UT
                Else
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = PU * Quantite
                End If

                som = 0
                somtva = 0
                For i As Integer = 0 To DataGridView2.Rows.Count() - 1
                    If DataGridView2.Rows(i).Cells(2).Value And Not IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(9).Value * My.Settings.tva)
                    ElseIf DataGridView2.Rows(i).Cells(2).Value And IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(9).Value * DataGridView2.Rows(i).Cells(3).Value)
                    End If
                    If DataGridView2.Rows(i).Cells(4).Value And Not IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax = somtax + (DataGridView2.Rows(i).Cells(6).Value * My.Settings.tax * unitF(DataGridView2.Rows(i).Cells(7).Value))
                    ElseIf DataGridView2.Rows(i).Cells(4).Value And IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax = somtax + (DataGridView2.Rows(i).Cells(6).Value * DataGridView2.Rows(i).Cells(5).Value * unitF(DataGridView2.Rows(i).Cells(7).Value))
                    End If
                    som = som + DataGridView2.Rows(i).Cells(9).Value
                Next
                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)
                Dim stc As Double = som + somtva + somtax
                Dim stimbre As Double = 0
                If ComboBox2.SelectedItem = "نقدا" Then
                    If CheckBox1.Checked = True Then
                        If stc >= 250000 Then
                            stimbre = 2500
                        ElseIf stc < 250000 And stc > 2000 Then
                            stimbre = stc * 0.01
                        Else : stimbre = 20
                        End If
                    Else : stimbre = 0
                    End If
                Else : stimbre = 0
                End If
                Lb_sommetimbre.Text = FormatNumber(stimbre)
                Lb_sommettc.Text = FormatNumber((stimbre + stc))
                Lb_mtax.Text = FormatNumber(somtax)
            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(8).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(9, e.RowIndex))
            End Try
        End If

        ' Copy of the column-2 recompute, run after column 7 changes. Column 7 scales both the row
        ' total and, through unitF, each row's duty.
        If e.ColumnIndex = 7 Then
            somtax = 0
            somtva = 0
            Dim PU As Double = 0
            Dim Quantite As Double = 0
            Dim UT As Double = 0

            Try
                If DataGridView2.Rows(e.RowIndex).Cells(8).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(6).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(7).Value = Nothing Then
                    PU = 0
                    Quantite = 0
                    UT = 0
                Else
                    PU = DataGridView2.Rows(e.RowIndex).Cells(8).Value
                    Quantite = DataGridView2.Rows(e.RowIndex).Cells(6).Value
                End If

                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(7).Value) Then
                    UT = DataGridView2.Rows(e.RowIndex).Cells(7).Value
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = PU * Quantite * UT
                Else
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = PU * Quantite
                End If

                som = 0
                somtva = 0
                For i As Integer = 0 To DataGridView2.Rows.Count() - 1
                    If DataGridView2.Rows(i).Cells(2).Value And Not IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(9).Value * My.Settings.tva)
                    ElseIf DataGridView2.Rows(i).Cells(2).Value And IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(9).Value * DataGridView2.Rows(i).Cells(3).Value)
                    End If
                    If DataGridView2.Rows(i).Cells(4).Value And Not IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax = somtax + (DataGridView2.Rows(i).Cells(6).Value * My.Settings.tax * unitF(DataGridView2.Rows(i).Cells(7).Value))
                    ElseIf DataGridView2.Rows(i).Cells(4).Value And IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax = somtax + (DataGridView2.Rows(i).Cells(6).Value * DataGridView2.Rows(i).Cells(5).Value * unitF(DataGridView2.Rows(i).Cells(7).Value))
                    End If
                    som = som + DataGridView2.Rows(i).Cells(9).Value
                Next
                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)
                Dim stc As Double = som + somtva + somtax
                Dim stimbre As Double = 0
                If ComboBox2.SelectedItem = "نقدا" Then
                    If CheckBox1.Checked = True Then
                        If stc >= 250000 Then
                            stimbre = 2500
                        ElseIf stc < 250000 And stc > 2000 Then
                            stimbre = stc * 0.01
                        Else : stimbre = 20
                        End If
                    Else : stimbre = 0
                    End If
                Else : stimbre = 0
                End If
                Lb_sommetimbre.Text = FormatNumber(stimbre)
                Lb_sommettc.Text = FormatNumber((stimbre + stc))
                Lb_mtax.Text = FormatNumber(somtax)
            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(8).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(9, e.RowIndex))
            End Try
        End If

        ' Copy of the column-2 recompute, run after the duty box is ticked or unticked. The duty
        ' product here takes the same factors in a different order.
        If e.ColumnIndex = 4 Then
            somtax = 0
            somtva = 0
            Dim PU As Double = 0
            Dim Quantite As Double = 0
            Dim UT As Double = 0
            Try
                If DataGridView2.Rows(e.RowIndex).Cells(8).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(6).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(7).Value = Nothing Then
                    PU = 0
                    Quantite = 0
                    UT = 0
                Else
                    PU = DataGridView2.Rows(e.RowIndex).Cells(8).Value
                    Quantite = DataGridView2.Rows(e.RowIndex).Cells(6).Value
                End If

                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(7).Value) Then
                    UT = DataGridView2.Rows(e.RowIndex).Cells(7).Value
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = PU * Quantite * UT
                Else
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = PU * Quantite
                End If

                som = 0
                somtva = 0
                For i As Integer = 0 To DataGridView2.Rows.Count() - 1
                    If DataGridView2.Rows(i).Cells(2).Value And Not IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(9).Value * My.Settings.tva)
                    ElseIf DataGridView2.Rows(i).Cells(2).Value And IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(9).Value * DataGridView2.Rows(i).Cells(3).Value)
                    End If
                    If DataGridView2.Rows(i).Cells(4).Value And Not IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax = somtax + (My.Settings.tax * unitF(DataGridView2.Rows(i).Cells(7).Value) * DataGridView2.Rows(i).Cells(6).Value)
                    ElseIf DataGridView2.Rows(i).Cells(4).Value And IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax = somtax + (DataGridView2.Rows(i).Cells(5).Value * unitF(DataGridView2.Rows(i).Cells(7).Value) * DataGridView2.Rows(i).Cells(6).Value)
                    End If
                    som = som + DataGridView2.Rows(i).Cells(9).Value
                Next

                Lb_sommeht.Text = FormatNumber(som)

                Lb_sommetva.Text = FormatNumber(somtva)
                Dim stc As Double = som + somtva + somtax
                Dim stimbre As Double = 0
                If ComboBox2.SelectedItem = "نقدا" Then
                    If CheckBox1.Checked = True Then
                        If stc >= 250000 Then
                            stimbre = 2500
                        ElseIf stc < 250000 And stc > 2000 Then
                            stimbre = stc * 0.01
                        Else
                            stimbre = 20
                        End If
                    Else : stimbre = 0
                    End If
                Else
                    stimbre = 0
                End If
                Lb_sommetimbre.Text = FormatNumber(stimbre)
                Lb_sommettc.Text = FormatNumber((stimbre + stc))

                Lb_mtax.Text = FormatNumber(somtax)
            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(8).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = 0
                DataGridView2_CellEnter(sender, New DataGridViewCellEventArgs(9, e.RowIndex))
            End Try

        End If

        ' Compares the new description with every other row, including the empty new-entry row. On
        ' a match, the edited cell is blanked and a message is shown, and the loop goes on
        ' comparing with the blanked value.
        If e.ColumnIndex = 1 Then
            For i As Integer = 0 To DataGridView2.Rows.Count() - 1
                If i <> e.RowIndex Then
                    If DataGridView2.Rows(i).Cells(1).Value = DataGridView2.Rows(e.RowIndex).Cells(1).Value Then
                        DataGridView2.Rows(e.RowIndex).Cells(1).Value = ""
                        MsgBox("عرض مكرر", MsgBoxStyle.Critical, "خطأ")
                    End If
                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' Recomputes when the user enters column 9, the row total, so clicking or tabbing into that
    ''' column refreshes the row and all totals. The Catch blocks in CellEndEdit also call it with
    ''' column 9 to rebuild after they zero a row. Its own Catch zeroes price and quantity but
    ''' leaves the labels as they were.
    ''' </summary>
    Private Sub DataGridView2_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEnter
        If e.ColumnIndex = 9 Then

            somtax = 0
            somtva = 0
            Dim PU As Double = 0
            Dim Quantite As Double = 0
            Dim UT As Double = 0
            Try
                If DataGridView2.Rows(e.RowIndex).Cells(8).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(6).Value = Nothing And DataGridView2.Rows(e.RowIndex).Cells(7).Value = Nothing Then
                    PU = 0
                    Quantite = 0
                    UT = 0
                Else
                    PU = DataGridView2.Rows(e.RowIndex).Cells(8).Value
                    Quantite = DataGridView2.Rows(e.RowIndex).Cells(6).Value
                End If

                If IsNumeric(DataGridView2.Rows(e.RowIndex).Cells(7).Value) Then
                    UT = DataGridView2.Rows(e.RowIndex).Cells(7).Value
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = PU * Quantite * UT
                Else
                    DataGridView2.Rows(e.RowIndex).Cells(9).Value = PU * Quantite
                End If

                som = 0
                somtva = 0
                For i As Integer = 0 To DataGridView2.Rows.Count() - 1
                    If DataGridView2.Rows(i).Cells(2).Value And Not IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(9).Value * My.Settings.tva)
                    ElseIf DataGridView2.Rows(i).Cells(2).Value And IsNumeric(DataGridView2.Rows(i).Cells(3).Value) Then
                        somtva = somtva + (DataGridView2.Rows(i).Cells(9).Value * DataGridView2.Rows(i).Cells(3).Value)
                    End If
                    If DataGridView2.Rows(i).Cells(4).Value And Not IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax = somtax + (DataGridView2.Rows(i).Cells(6).Value * My.Settings.tax * unitF(DataGridView2.Rows(i).Cells(7).Value))
                    ElseIf DataGridView2.Rows(i).Cells(4).Value And IsNumeric(DataGridView2.Rows(i).Cells(5).Value) Then
                        somtax = somtax + (DataGridView2.Rows(i).Cells(6).Value * DataGridView2.Rows(i).Cells(5).Value * unitF(DataGridView2.Rows(i).Cells(7).Value))
                    End If
                    som = som + DataGridView2.Rows(i).Cells(9).Value
                Next
                Lb_sommeht.Text = FormatNumber(som)
                Lb_sommetva.Text = FormatNumber(somtva)
                Dim stc As Double = som + somtva + somtax
                Dim stimbre As Double = 0
                If ComboBox2.SelectedItem = "نقدا" Then
                    If CheckBox1.Checked = True Then
                        If stc >= 250000 Then
                            stimbre = 2500
                        ElseIf stc < 250000 And stc > 2000 Then
                            stimbre = stc * 0.01
                        Else : stimbre = 20
                        End If
                    Else : stimbre = 0
                    End If
                Else : stimbre = 0
                End If
                Lb_sommetimbre.Text = FormatNumber(stimbre)
                Lb_sommettc.Text = FormatNumber((stimbre + stc))
                Lb_mtax.Text = FormatNumber(somtax)
            Catch ex As Exception
                DataGridView2.Rows(e.RowIndex).Cells(8).Value = 0
                DataGridView2.Rows(e.RowIndex).Cells(6).Value = 0
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Re-enables saving and printing whenever the grid takes focus, which is how Button1 returns
    ''' after a save or after opening an invoice. The existing-number check in Button1_Click then
    ''' stops a second save of a stored number.
    ''' </summary>
    Private Sub DataGridView2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.GotFocus
        Button1.Enabled = True
        Bt_ipm.Enabled = True
    End Sub

    ''' <summary>
    ''' Resets the form for a new invoice. It unlocks the grid, the date, the client and payment
    ''' boxes, clears the lines and the line, VAT, stamp and grand-total labels, and proposes a
    ''' fresh number from incrNF. Clearing ComboBox2 runs its change handler when a payment was
    ''' selected, which disables the cheque fields and hides CheckBox1. Bt_nouv stays disabled until
    ''' the next save.
    ''' </summary>
    Private Sub Bt_nouv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_nouv.Click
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
        Dim ID As String = Nothing
        Tx_ncheque.Text = Nothing
        ComboBox2.SelectedIndex = -1
        Tx_bcomd.Enabled = True
        Tx_bcomd.Text = Nothing
        Tx_nf.Text = incrNF(ID)
        Tx_nf.Enabled = True
    End Sub

    ''' <summary>
    ''' Enter in the number box opens the invoice with that number. The click handler does not use
    ''' its arguments, so Nothing is passed for both.
    ''' </summary>
    Private Sub Tx_nf_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tx_nf.KeyDown
        If e.KeyCode = Keys.Enter Then
            Bt_openFacture_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Opens RapFactureAr with the number from Tx_nf in its Tag, but only when a Factures row with
    ''' that number is stored; otherwise a message is shown. An empty grid returns at once. Any
    ''' exception during the lookup or while showing the report is caught and dropped without a
    ''' message.
    ''' </summary>
    Private Sub Bt_ipm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_ipm.Click
        Try

            If DataGridView2.RowCount = 0 Then
                Return
            End If

            Dim DS As New FacturationDataSet
            Dim DT As New FacturationDataSetTableAdapters.FacturesTableAdapter
            DT.FillBy(DS.Factures, Trim(Me.Tx_nf.Text).ToString)
            If DS.Factures.Rows.Count = 0 Then
                MsgBox("الفاتورة غير موجودة", MsgBoxStyle.Exclamation, "خطأ")
                Return
            End If

            Dim A As New RapFactureAr
            A.Tag = Me.Tx_nf.Text.ToString
            A.Show()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each tick loads the next page into WebBrowser1, turns its own timer off and the next one on,
    ''' so the chain advances one page per tick. Each page stays until the next timer's interval
    ''' elapses.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        WebBrowser1.Navigate("http://ads.example/ads1.html")
        Timer1.Enabled = False
        Timer2.Enabled = True
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        WebBrowser1.Navigate("http://ads.example/ads7.html")
        Timer2.Enabled = False
        Timer3.Enabled = True
    End Sub
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        WebBrowser1.Navigate("http://ads.example/ads8.html")
        Timer3.Enabled = False
        Timer4.Enabled = True
    End Sub
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        WebBrowser1.Navigate("http://ads.example/ads9.html")
        Timer4.Enabled = False
        Timer5.Enabled = True
    End Sub
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        WebBrowser1.Navigate("http://ads.example/ads10.html")
        Timer5.Enabled = False
        Timer6.Enabled = True
    End Sub
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        WebBrowser1.Navigate("http://ads.example/ads11.html")
        Timer6.Enabled = False
        Timer7.Enabled = True
    End Sub
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        WebBrowser1.Navigate("http://ads.example/ads12.html")
        Timer7.Enabled = False
        Timer8.Enabled = True
    End Sub
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        WebBrowser1.Navigate("http://ads.example/ads13.html")
        Timer8.Enabled = False
        Timer9.Enabled = True
    End Sub
    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        WebBrowser1.Navigate("http://ads.example/ads14.html")
        Timer9.Enabled = False
        Timer10.Enabled = True
    End Sub
    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        WebBrowser1.Navigate("http://ads.example/ads15.html")
        Timer10.Enabled = False
        Timer11.Enabled = True
    End Sub
    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
        WebBrowser1.Navigate("http://ads.example/ads16.html")
        Timer11.Enabled = False
        Timer12.Enabled = True
    End Sub
    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick
        WebBrowser1.Navigate("http://ads.example/ads17.html")
        Timer12.Enabled = False
        Timer13.Enabled = True
    End Sub
    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick
        WebBrowser1.Navigate("http://ads.example/ads18.html")
        Timer13.Enabled = False
        Timer14.Enabled = True
    End Sub
    Private Sub Timer14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer14.Tick
        WebBrowser1.Navigate("http://ads.example/ads19.html")
        Timer14.Enabled = False
        Timer15.Enabled = True
    End Sub
    ''' <summary>
    ''' Last link of the rotation: re-enabling Timer1 starts the fifteen pages again, so the cycle
    ''' repeats for as long as the form runs.
    ''' </summary>
    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick
        WebBrowser1.Navigate("http://ads.example/ads20.html")
        Timer15.Enabled = False
        Timer1.Enabled = True
    End Sub
End Class
