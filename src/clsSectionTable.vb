Public Class clsSectionTable
    ''' <summary>
    ''' The table is a field, so a second MakeDataTable call re-adds existing column names and
    ''' throws DuplicateNameException.
    ''' </summary>
    Public dataTable As DataTable = New DataTable("ColumnStyle")

    Public Function MakeDataTable() As DataTable
        ' Create new DataColumn, set DataType, ColumnName
        ' and add to DataTable.
        Dim column As DataColumn

        column = New DataColumn("Section", GetType(String))
        dataTable.Columns.Add(column)


        ' Create new DataColumn, set DataType, ColumnName
        ' and add to DataTable.
        column = New DataColumn("FileName", GetType(String))
        dataTable.Columns.Add(column)
        '
        ' Create new DataColumn, set DataType, ColumnName
        ' and add to DataTable.
        column = New DataColumn("TableName", GetType(String))
        dataTable.Columns.Add(column)
        '
        ' Create new DataColumn, set DataType, ColumnName
        ' and add to DataTable.
        column = New DataColumn("Type", GetType(String))
        dataTable.Columns.Add(column)

        ' Returns the same table instance with columns only; no rows are added here.
        Return dataTable
    End Function
End Class
