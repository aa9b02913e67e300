' Stand-in for the ReportViewer control (Microsoft.Reporting.WinForms), a report renderer that is
' not rebuilt here: RefreshReport shows the rows of each data source as plain text; no .rdlc
' layout is read.
Imports System.Text

Namespace Microsoft.Reporting.WinForms
    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
    End Class

    Public Class ReportViewer
        Inherits PlainTextView

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub RefreshReport()
            Dim text As New StringBuilder()
            For Each source In LocalReport.DataSources
                text.AppendLine("[" & source.Name & "]")
                For Each item In CType(source.Value, IEnumerable)
                    Dim row = If(TypeOf item Is DataRowView, CType(item, DataRowView).Row.ItemArray, {item})
                    text.AppendLine(String.Join(" | ", row))
                Next
            Next
            ShowText(text.ToString())
        End Sub
    End Class
End Namespace
