Imports Mono.Data.Sqlite

Namespace Famdb09DataSetTableAdapters

    ''' <summary>
    ''' Reads Sheet1 of famdb09.db and writes rows back with the parameterised INSERT,
    ''' UPDATE and DELETE that the command builder makes.
    ''' </summary>
    Public Class Sheet1TableAdapter
        Private ReadOnly adapter As New SqliteDataAdapter("SELECT * FROM Sheet1", My.Settings.famdb09ConnectionString)
        Private ReadOnly builder As New SqliteCommandBuilder(adapter)

        Public Property ClearBeforeFill As Boolean

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal ParamArray dataRows As DataRow()) As Integer
            Return adapter.Update(dataRows)
        End Function
    End Class

    ''' <summary>Writes the data set's added, then changed, then deleted rows.</summary>
    Public Class TableAdapterManager

        Public Enum UpdateOrderOption
            InsertUpdateDelete
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Sheet1TableAdapter As Sheet1TableAdapter
        Public Property UpdateOrder As UpdateOrderOption

        Public Function UpdateAll(ByVal dataSet As Famdb09DataSet) As Integer
            Dim count As Integer = 0
            For Each state As DataViewRowState In {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
                count += Sheet1TableAdapter.Update(dataSet.Sheet1.Select(Nothing, Nothing, state))
            Next
            Return count
        End Function
    End Class

End Namespace
