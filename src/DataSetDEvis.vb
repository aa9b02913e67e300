''' <summary>
''' The quotes' and vouchers' dataset: headers (HDevis) and lines (DDevis) stored per type
''' ("Devis" or "Bon Pour"), the clients, and the report tables DataTable1 (header) and DataTable2
''' (lines) that the screens fill in memory for the preview.
''' </summary>
Partial Public Class DataSetDEvis
    Inherits DataSet

    ''' <summary>
    ''' The dataset creates these tables once, and the ReadOnly fields keep pointing at the same
    ''' objects that the constructor puts in Tables, so that filling through a field fills the table
    ''' the dataset holds.
    ''' </summary>
    Public ReadOnly HDevis As New HDevisDataTable()
    Public ReadOnly DDevis As New DDevisDataTable()
    Public ReadOnly Client As New ClientDataTable()
    ''' <summary>The header: number, date, client name, total, observation, "", rs, address and phone.</summary>
    Public ReadOnly DataTable1 As New DataTable1DataTable()
    ''' <summary>The lines: designation, quantity, unit price, unit, amount, 0.</summary>
    Public ReadOnly DataTable2 As New DataTable2DataTable()

    Public Sub New()
        DataSetName = "DataSetDEvis"
        ' A DataTable can belong to only one DataSet, so each DataSetDEvis needs its own new
        ' tables. These five fields give it that.
        Tables.AddRange(New DataTable() {HDevis, DDevis, Client, DataTable1, DataTable2})
    End Sub

    ''' <summary>
    ''' No primary key is set on this table. A fill therefore appends rows instead of merging them,
    ''' so the adapters' ClearBeforeFill is what stops a second fill from doubling the rows.
    ''' </summary>
    Public Class HDevisDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("HDevis")
            ' The number is text, and the same number can exist once as a "Devis" and once as a
            ' "Bon Pour". The adapters find a header by id and Type together.
            Columns.Add("id", GetType(String))
            Columns.Add("DateD", GetType(Date))
            Columns.Add("IdClient", GetType(Integer))
            Columns.Add("Observation", GetType(String))
            Columns.Add("HT", GetType(Single))
            Columns.Add("TVA", GetType(Single))
            Columns.Add("Type", GetType(String))
            Columns.Add("Remise", GetType(Single))
        End Sub
    End Class

    ''' <summary>
    ''' A line is tied to its header by the same id and Type pair. Its tva flag is kept per line,
    ''' not per document.
    ''' </summary>
    Public Class DDevisDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("DDevis")
            Columns.Add("id", GetType(String))
            Columns.Add("Désignation", GetType(String))
            Columns.Add("PrixU", GetType(Single))
            Columns.Add("Quantité", GetType(Single))
            Columns.Add("Remise", GetType(Single))
            Columns.Add("Unité", GetType(String))
            Columns.Add("tva", GetType(Boolean))
            Columns.Add("Montant", GetType(Single))
            Columns.Add("Type", GetType(String))
        End Sub
    End Class

    ''' <summary>The Client table, the same as FacturationDataSet's.</summary>
    Public Class ClientDataTable
        Inherits FacturationDataSet.ClientDataTable
    End Class

    ''' <summary>
    ''' Every column is text, so the report receives whatever value or formatted string the screen
    ''' supplies.
    ''' </summary>
    Public Class DataTable1DataTable
        Inherits ReportTable

        Public Sub New()
            MyBase.New("DataTable1", "no", "DateD", "Client", "Total", "Observation", "Vide", "rs", "Addresse")
        End Sub

        Public Function AddDataTable1Row(no As Object, DateD As Object, Client As Object, Total As Object, Observation As Object, Vide As Object, rs As Object, Addresse As Object) As DataRow
            ' Rows.Add assigns values by position. The argument order must match the column order
            ' given to the constructor, or fields land in the wrong columns.
            Return Rows.Add(no, DateD, Client, Total, Observation, Vide, rs, Addresse)
        End Function
    End Class

    Public Class DataTable2DataTable
        Inherits ReportTable

        Public Sub New()
            MyBase.New("DataTable2", "Désignation", "Quantité", "PrixU", "Unité", "Montant", "Remise")
        End Sub

        ''' <summary>
        ''' Same positional rule: the arguments go into Désignation, Quantité, PrixU, Unité, Montant
        ''' and Remise in that order.
        ''' </summary>
        Public Function AddDataTable2Row(Désignation As Object, Quantité As Object, PrixU As Object, Unité As Object, Montant As Object, Remise As Object) As DataRow
            Return Rows.Add(Désignation, Quantité, PrixU, Unité, Montant, Remise)
        End Function
    End Class
End Class

Namespace DataSetDEvisTableAdapters
    ''' <summary>Quote and voucher headers; a number is unique within its type.</summary>
    Public Class HDevisTableAdapter
        Inherits SqlCeTableAdapter
        ''' <summary>
        ''' The filtered queries append their WHERE clause to this text, so their columns always
        ''' match Fill's.
        ''' </summary>
        Private Const SelectAll As String = "SELECT id, DateD, IdClient, Observation, HT, TVA, Type, Remise FROM HDevis"

        Public Function Fill(dataTable As DataSetDEvis.HDevisDataTable) As Integer
            Return FillTable(dataTable, Command(SelectAll))
        End Function

        Public Function FillBy(dataTable As DataSetDEvis.HDevisDataTable, id As String, Type As String) As Integer
            Return FillTable(dataTable, Command(SelectAll & " WHERE id = @p1 AND Type = @p2", id, Type))
        End Function

        ''' <summary>
        ''' Reads every document of one type.
        ''' </summary>
        Public Function FillBy1(dataTable As DataSetDEvis.HDevisDataTable, Type As String) As Integer
            Return FillTable(dataTable, Command(SelectAll & " WHERE Type = @p1", Type))
        End Function

        ''' <summary>
        ''' This method does not look for an existing number itself. Execute opens the connection,
        ''' runs the INSERT, closes it again and returns the count of rows inserted.
        ''' </summary>
        Public Function Insert(id As String, DateD As Date, IdClient As Integer, Observation As String, HT As Single, TVA As Single, Type As String, Remise As Single) As Integer
            Return Execute(Command("INSERT INTO HDevis (id, DateD, IdClient, Observation, HT, TVA, Type, Remise) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)", id, DateD, IdClient, Observation, HT, TVA, Type, Remise))
        End Function
    End Class

    ''' <summary>Quote and voucher lines, found by document number and type.</summary>
    Public Class DDevisTableAdapter
        Inherits SqlCeTableAdapter
        Private Const SelectAll As String = "SELECT id, Désignation, PrixU, Quantité, Remise, Unité, tva, Montant, Type FROM DDevis"

        Public Function Fill(dataTable As DataSetDEvis.DDevisDataTable) As Integer
            Return FillTable(dataTable, Command(SelectAll))
        End Function

        Public Function FillBy(dataTable As DataSetDEvis.DDevisDataTable, id As String, Type As String) As Integer
            Return FillTable(dataTable, Command(SelectAll & " WHERE id = @p1 AND Type = @p2", id, Type))
        End Function

        ''' <summary>
        ''' Each call stores one line, so a document with three lines needs three calls.
        ''' </summary>
        Public Function InsertQuery(id As String, Désignation As String, PrixU As Single, Quantité As Single, Remise As Single, Unité As String, tva As Boolean, Montant As Single, Type As String) As Integer
            Return Execute(Command("INSERT INTO DDevis (id, Désignation, PrixU, Quantité, Remise, Unité, tva, Montant, Type) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9)", id, Désignation, PrixU, Quantité, Remise, Unité, tva, Montant, Type))
        End Function
    End Class

    ''' <summary>The clients, with the SQL of FacturationDataSet's ClientTableAdapter.</summary>
    Public Class ClientTableAdapter
        Inherits FacturationDataSetTableAdapters.ClientTableAdapter
    End Class
End Namespace
