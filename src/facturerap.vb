''' <summary>
''' The invoice report's dataset: the stored logo, invoices and invoice lines, and the report
''' tables DataTable1 to DataTable7 that the screens fill in memory before the report is drawn.
''' </summary>
Partial Public Class facturerap
    Inherits DataSet

    Public ReadOnly logo As New logoDataTable()
    Public ReadOnly Factures As New FacturesDataTable()
    Public ReadOnly DFactures As New DFacturesDataTable()
    ''' <summary>The company: user, Addresse, NIS, MF, AI, RIB, rs, Tel, RC, logo, Lacation.</summary>
    Public ReadOnly DataTable1 As New DataTable1DataTable()
    ''' <summary>The invoice: number, date, HT, client, TVA, stamp, cheque, payment mode, cheque, client name, note, activity.</summary>
    Public ReadOnly DataTable2 As New DataTable2DataTable()
    ''' <summary>The lines: number, designation, quantity, unit price, amount, unit.</summary>
    Public ReadOnly DataTable3 As New DataTable3DataTable()
    ''' <summary>The logo image.</summary>
    Public ReadOnly DataTable4 As New DataTable4DataTable()
    ''' <summary>The client: id, name, address, phone, MF, RC, NIS, article number.</summary>
    Public ReadOnly DataTable5 As New DataTable5DataTable()
    ''' <summary>The totals: label and amount.</summary>
    Public ReadOnly DataTable6 As New DataTable6DataTable()
    ''' <summary>The total in words.</summary>
    Public ReadOnly DataTable7 As New DataTable7DataTable()

    Public Sub New()
        DataSetName = "facturerap"
        Tables.AddRange(New DataTable() {logo, Factures, DFactures, DataTable1, DataTable2, DataTable3, DataTable4, DataTable5, DataTable6, DataTable7})
    End Sub

    Public Class logoDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("logo")
            Columns.Add("image", GetType(Byte()))
            Columns.Add("id", GetType(Integer))
        End Sub
    End Class

    ''' <summary>The Factures table, the same as FacturationDataSet's.</summary>
    Public Class FacturesDataTable
        Inherits FacturationDataSet.FacturesDataTable
    End Class

    ''' <summary>The DFactures table, the same as FacturationDataSet's.</summary>
    Public Class DFacturesDataTable
        Inherits FacturationDataSet.DFacturesDataTable
    End Class

    Public Class DataTable1DataTable
        Inherits ReportTable

        Public Sub New()
            MyBase.New("DataTable1", "user", "Addresse", "NIS", "MF", "AI", "RIB", "rs", "Tel", "RC", "logo", "Lacation")
        End Sub

        Public Function AddDataTable1Row(user As Object, Addresse As Object, NIS As Object, MF As Object, AI As Object, RIB As Object, rs As Object, Tel As Object, RC As Object, logo As Object, Lacation As Object) As DataRow
            Return Rows.Add(user, Addresse, NIS, MF, AI, RIB, rs, Tel, RC, logo, Lacation)
        End Function
    End Class

    Public Class DataTable2DataTable
        Inherits ReportTable

        Public Sub New()
            MyBase.New("DataTable2", "no", "DateF", "Somme", "IdClient", "TVA", "Timbre", "Nchéque", "Modep", "Nchéque1", "Client", "Note", "Activite")
        End Sub

        Public Function AddDataTable2Row(no As Object, DateF As Object, Somme As Object, IdClient As Object, TVA As Object, Timbre As Object, Nchéque As Object, Modep As Object, Nchéque1 As Object, Client As Object, Note As Object, Activite As Object) As DataRow
            Return Rows.Add(no, DateF, Somme, IdClient, TVA, Timbre, Nchéque, Modep, Nchéque1, Client, Note, Activite)
        End Function
    End Class

    Public Class DataTable3DataTable
        Inherits ReportTable

        Public Sub New()
            MyBase.New("DataTable3", "no", "Désignation", "Qte", "PU", "Montant", "Unite")
        End Sub

        Public Function AddDataTable3Row(no As Object, Désignation As Object, Qte As Object, PU As Object, Montant As Object, Unite As Object) As DataRow
            Return Rows.Add(no, Désignation, Qte, PU, Montant, Unite)
        End Function
    End Class

    Public Class DataTable4DataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("DataTable4")
            Columns.Add("logo", GetType(Byte()))
        End Sub

        Public Function AddDataTable4Row(logo As Byte()) As DataRow
            Return Rows.Add(logo)
        End Function
    End Class

    Public Class DataTable5DataTable
        Inherits ReportTable

        Public Sub New()
            MyBase.New("DataTable5", "id", "RS", "Addresse", "Tel", "mf", "RC", "nis", "nart")
        End Sub

        Public Function AddDataTable5Row(id As Object, RS As Object, Addresse As Object, Tel As Object, mf As Object, RC As Object, nis As Object, nart As Object) As DataRow
            Return Rows.Add(id, RS, Addresse, Tel, mf, RC, nis, nart)
        End Function
    End Class

    Public Class DataTable6DataTable
        Inherits ReportTable

        Public Sub New()
            MyBase.New("DataTable6", "Libelle", "Montant")
        End Sub

        Public Function AddDataTable6Row(Libelle As Object, Montant As Object) As DataRow
            Return Rows.Add(Libelle, Montant)
        End Function
    End Class

    Public Class DataTable7DataTable
        Inherits ReportTable

        Public Sub New()
            MyBase.New("DataTable7", "Lettres")
        End Sub

        Public Function AddDataTable7Row(Lettres As Object) As DataRow
            Return Rows.Add(Lettres)
        End Function
    End Class
End Class

''' <summary>
''' A report table of text columns, filled in memory: numbers arrive as numbers or as formatted
''' text, and a missing field as Nothing.
''' </summary>
Public Class ReportTable
    Inherits DataTable

    Public Sub New(name As String, ParamArray columnNames() As String)
        MyBase.New(name)
        For Each columnName In columnNames
            Columns.Add(columnName)
        Next
    End Sub
End Class

Namespace facturerapTableAdapters
    ''' <summary>The company logo, in table logo: one row, id 1.</summary>
    Public Class logoTableAdapter
        Inherits SqlCeTableAdapter

        Public Function Fill(dataTable As facturerap.logoDataTable) As Integer
            Return FillTable(dataTable, Command("SELECT image, id FROM logo"))
        End Function

        Public Function Insert(image As Byte(), id As Integer) As Integer
            Return Execute(Command("INSERT INTO logo (image, id) VALUES (@p1, @p2)", image, id))
        End Function

        Public Function Update(image As Byte(), id As Integer) As Integer
            Return Execute(Command("UPDATE logo SET image = @p1 WHERE id = @p2", image, id))
        End Function
    End Class
End Namespace
