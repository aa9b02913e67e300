Module Module1
    Public username As String

    ''' <summary>
    ''' Shows report in viewer, then closes and disposes the report it replaces.
    ''' </summary>
    Public Sub ReplaceReport(ByVal viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer, ByVal report As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Dim oldReport As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(viewer.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        viewer.ReportSource = report
        If oldReport IsNot Nothing Then
            oldReport.Close()
            oldReport.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The factor of an invoice line's Unité cell in its duty: the cell's number, or 1 for a text
    ''' or empty unit.
    ''' </summary>
    Public Function unitF(ByVal v As Object) As Double
        If IsNumeric(v) Then Return CDbl(v)
        Return 1
    End Function

    ''' <summary>
    ''' Whether an invoice with this number is already stored, so that saving it again is refused.
    ''' </summary>
    Public Function FactureExiste(ByVal numero As String) As Boolean
        Dim ds As New FacturationDataSet
        Dim ta As New FacturationDataSetTableAdapters.FacturesTableAdapter
        ta.FillBy(ds.Factures, numero)
        Return ds.Factures.Rows.Count > 0
    End Function

    ''' <summary>
    ''' Whether a quote or voucher with this number and type is already stored, so that saving it
    ''' again is refused.
    ''' </summary>
    Public Function DevisExiste(ByVal numero As String, ByVal type As String) As Boolean
        Dim ds As New DataSetDEvis
        Dim ta As New DataSetDEvisTableAdapters.HDevisTableAdapter
        ta.FillBy(ds.HDevis, numero, type)
        Return ds.HDevis.Rows.Count > 0
    End Function
End Module
