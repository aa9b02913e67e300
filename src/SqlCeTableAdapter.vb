Imports System.Data.SqlServerCe

''' <summary>
''' What the TableAdapters of facturerap and DataSetDEvis share: the program's connection, a
''' command whose values are the parameters @p1, @p2..., a fill that first clears the table when
''' ClearBeforeFill is set, and a statement run on its own.
''' </summary>
Public MustInherit Class SqlCeTableAdapter
    Inherits System.ComponentModel.Component

    Public Property ClearBeforeFill As Boolean = True

    Protected Function Command(sql As String, ParamArray values() As Object) As SqlCeCommand
        Dim result As New SqlCeCommand() With {.CommandText = sql, .Connection = New SqlCeConnection() With {.ConnectionString = My.MySettings.Default.FacturationConnectionString}}
        For i = 0 To values.Length - 1
            result.Parameters.Add(New SqlCeParameter("@p" & (i + 1), SqlDbType.NVarChar, 0, ParameterDirection.Input, True, 0, 0, Nothing, DataRowVersion.Current, If(values(i), DBNull.Value)))
        Next
        Return result
    End Function

    Protected Function FillTable(table As DataTable, selectCommand As SqlCeCommand) As Integer
        If ClearBeforeFill Then table.Clear()
        Dim adapter As New SqlCeDataAdapter() With {.SelectCommand = selectCommand}
        Return adapter.Fill(table)
    End Function

    Protected Function Execute(statement As SqlCeCommand) As Integer
        statement.Connection.Open()
        Try
            Return statement.ExecuteNonQuery()
        Finally
            statement.Connection.Close()
        End Try
    End Function
End Class
