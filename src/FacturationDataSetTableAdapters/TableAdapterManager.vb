Namespace FacturationDataSetTableAdapters
    ''' <summary>
    ''' Saves the changes of a FacturationDataSet through the TableAdapters it is given: the rows
    ''' added, changed and deleted in each table that has one.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property ClientTableAdapter As ClientTableAdapter
        Public Property userTableAdapter As userTableAdapter
        Public Property FacturesTableAdapter As FacturesTableAdapter
        Public Property DFacturesTableAdapter As DFacturesTableAdapter

        ''' <summary>
        ''' Saves Client, user, Factures and DFactures in that order and returns the sum of the rows
        ''' each Update changed. For example, 2 clients added and 1 invoice deleted return 3. A
        ''' Nothing adapter skips its table. A null dataset throws before anything is saved. If one
        ''' Update throws, the tables before it are already saved and the later ones are not
        ''' attempted.
        ''' </summary>
        Public Function UpdateAll(dataSet As FacturationDataSet) As Integer
            If dataSet Is Nothing Then Throw New Global.System.ArgumentNullException("dataSet")
            Dim result As Integer = 0
            If ClientTableAdapter IsNot Nothing Then result += ClientTableAdapter.Update(dataSet.Client)
            If userTableAdapter IsNot Nothing Then result += userTableAdapter.Update(dataSet.user)
            If FacturesTableAdapter IsNot Nothing Then result += FacturesTableAdapter.Update(dataSet.Factures)
            If DFacturesTableAdapter IsNot Nothing Then result += DFacturesTableAdapter.Update(dataSet.DFactures)
            Return result
        End Function
    End Class
End Namespace
