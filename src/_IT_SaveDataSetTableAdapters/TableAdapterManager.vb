Namespace _IT_SaveDataSetTableAdapters

    ''' <summary>
    ''' Writes the changed rows of an _IT_SaveDataSet through the table adapters that are set,
    ''' one kind of change after another in the order that UpdateOrder names.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Both orders write deletions last. They differ only in whether added or modified rows go
        ''' first, and a new manager starts at InsertUpdateDelete, the enum's zero value.
        ''' </summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate As Boolean

        ''' <summary>
        ''' An adapter left Nothing makes UpdateAll skip that table, leaving its changed rows
        ''' unwritten.
        ''' </summary>
        Public Property LaptopsTableAdapter As LaptopsTableAdapter

        Public Property LaptopCheckTableAdapter As LaptopCheckTableAdapter

        ''' <summary>
        ''' Returns the number of rows written.
        ''' </summary>
        Public Overridable Function UpdateAll(ByVal dataSet As _IT_SaveDataSet) As Integer
            If dataSet Is Nothing Then
                Throw New ArgumentNullException("dataSet")
            End If
            ' The passes go by row state, not by table. With the default order, Laptops and then
            ' LaptopCheck get their added rows, then both get their modified rows, then both get
            ' their deleted rows.
            Dim order() As DataViewRowState = {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
            If Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete Then
                order = {DataViewRowState.ModifiedCurrent, DataViewRowState.Added, DataViewRowState.Deleted}
            End If
            Dim result As Integer = 0
            For Each state As DataViewRowState In order
                If Me.LaptopsTableAdapter IsNot Nothing Then
                    ' A Nothing filter and a Nothing sort select every row of the table that is in
                    ' the given state.
                    Dim rows() As DataRow = dataSet.Laptops.Select(Nothing, Nothing, state)
                    ' The result is the sum of what each Update call returns; for example, two
                    ' added laptops and one deleted check give 3.
                    If rows.Length > 0 Then result += Me.LaptopsTableAdapter.Update(rows)
                End If
                If Me.LaptopCheckTableAdapter IsNot Nothing Then
                    Dim rows() As DataRow = dataSet.LaptopCheck.Select(Nothing, Nothing, state)
                    If rows.Length > 0 Then result += Me.LaptopCheckTableAdapter.Update(rows)
                End If
            Next
            Return result
        End Function
    End Class
End Namespace
