' Stand-in for Crystal Reports (CrystalDecisions.*), a report renderer that is not rebuilt here:
' a report document keeps the data and the parameters it is given, and the viewer shows them as
' plain text, each parameter and then each table's rows.
Imports System.Text
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Public ReadOnly Property Parameters As New Dictionary(Of String, Object)
        Public Property DataSource As DataSet
        ' Raised when the data or a parameter changes, so that a viewer shows them again.
        Public Event Changed As EventHandler

        Public Sub SetDataSource(dataSet As DataSet)
            DataSource = dataSet
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Sub SetParameterValue(name As String, value As Object)
            Parameters(name) = value
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ' The stand-in holds no engine or temporary file, so closing and disposing release nothing.
        Public Sub Close()
        End Sub

        Public Sub Dispose()
        End Sub

        Public Overrides Function ToString() As String
            Dim text As New StringBuilder(Me.GetType().Name & Environment.NewLine)
            For Each parameter In Parameters
                text.AppendLine(parameter.Key & ": " & Convert.ToString(parameter.Value))
            Next
            If DataSource IsNot Nothing Then
                For Each table As DataTable In DataSource.Tables
                    text.AppendLine("[" & table.TableName & "]")
                    For Each row As DataRow In table.Rows
                        text.AppendLine(String.Join(" | ", row.ItemArray))
                    Next
                Next
            End If
            Return text.ToString()
        End Function
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms
    Public Enum ToolPanelViewType
        None
    End Enum

    Public Class CrystalReportViewer
        Inherits PlainTextView
        Private _reportSource As Object

        Public Property ActiveViewIndex As Integer
        Public Property ShowGroupTreeButton As Boolean
        Public Property ToolPanelView As ToolPanelViewType

        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(value As Object)
                If TypeOf _reportSource Is ReportDocument Then RemoveHandler CType(_reportSource, ReportDocument).Changed, AddressOf ShowReport
                _reportSource = value
                If TypeOf value Is ReportDocument Then AddHandler CType(value, ReportDocument).Changed, AddressOf ShowReport
                ShowReport(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowReport(sender As Object, e As EventArgs)
            ShowText(Convert.ToString(_reportSource))
        End Sub

        Public Sub Zoom(percent As Integer)
        End Sub
    End Class
End Namespace
