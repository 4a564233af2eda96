Public Class clsDataTable
    ''' <summary>
    ''' Builds the bank catalogue. Every column is String, so counts and flags are text, and "15"
    ''' sorts before "9" unless it is parsed.
    ''' </summary>
    Public Function MakeDataTable() As DataTable
        ' Create new DataTable.
        Dim table As DataTable = New DataTable("ColumnStyle")

        ' Create new DataColumn, set DataType, ColumnName
        ' and add to DataTable.
        Dim column As DataColumn
        Dim row As DataRow
        column = New DataColumn("BankName", GetType(String))
        table.Columns.Add(column)
        '
        ' Create new DataColumn, set DataType, ColumnName
        ' and add to DataTable.
        column = New DataColumn("Status", GetType(String))
        table.Columns.Add(column)
        '
        ' Create new DataColumn, set DataType, ColumnName
        ' and add to DataTable.
        column = New DataColumn("FileName", GetType(String))
        table.Columns.Add(column)
        '
        ' Create new DataColumn, set DataType, ColumnName
        ' and add to DataTable.
        column = New DataColumn("IsTest", GetType(String))
        table.Columns.Add(column)
        '
        ' Create new DataColumn, set DataType, ColumnName
        ' and add to DataTable.
        column = New DataColumn("NumSubBanks", GetType(String))
        table.Columns.Add(column)
        '
        ' Create new DataColumn, set DataType, ColumnName
        ' and add to DataTable.
        column = New DataColumn("ExpiryDate", GetType(String))
        table.Columns.Add(column)


        ' Create new DataColumn, set DataType, ColumnName
        ' and add to DataTable.
        column = New DataColumn("IsCaseStudies", GetType(String))
        table.Columns.Add(column)


        '
        ' Create new DataRow objects and add to DataTable.
        '
        row = table.NewRow()
        row("BankName") = "Galbelio's Collection of 1,000 Questions™"
        ' Every bank begins as "Locked".
        row("Status") = "Locked"
        ' Each data file is resolved under the Files folder beside the executable, e.g.
        ' StartupPath\Files\FinancialCalc0125.mdb.
        row("FileName") = Application.StartupPath & "\Files\GalbelioCollection0125.mdb"
        ' Flags are the strings "Y" or "N", not Boolean values.
        row("IsTest") = "N"
        row("NumSubBanks") = "9"
        ' Every bank gets the same KeyExpiryDate value, read at the moment this runs.
        row("ExpiryDate") = KeyExpiryDate
        row("IsCaseStudies") = "N"

        table.Rows.Add(row)
        ' This row never assigns IsCaseStudies, so that column holds DBNull rather than "N".
        row = table.NewRow()
        row("BankName") = "Galbelio's Strategic Study Aid for CFP®, AFP® and R.F.P.®"
        row("Status") = "Locked"
        row("FileName") = Application.StartupPath & "\Files\GalbelioStrategicFinancialPlanning0125.mdb"
        row("IsTest") = "Y"
        row("NumSubBanks") = "11"
        row("ExpiryDate") = KeyExpiryDate

        table.Rows.Add(row)
        row = table.NewRow()
        row("BankName") = "Galbelio's Financial Planning Case Studies™ for QAFP™"
        row("Status") = "Locked"
        row("FileName") = Application.StartupPath & "\Files\GalbelioStrategicCaseA0125.mdb"
        row("IsTest") = "N"
        row("NumSubBanks") = "10"
        row("ExpiryDate") = KeyExpiryDate
        row("IsCaseStudies") = "Y"

        table.Rows.Add(row)

        row = table.NewRow()
        row("BankName") = "Financial Calculations for the Financial Planner™"
        row("Status") = "Locked"
        row("FileName") = Application.StartupPath & "\Files\FinancialCalc0125.mdb"
        row("IsTest") = "N"
        row("NumSubBanks") = "1"
        row("ExpiryDate") = KeyExpiryDate
        row("IsCaseStudies") = "N"

        table.Rows.Add(row)

        row = table.NewRow()

        row("BankName") = "Galbelio's Exam Writing Techniques™"
        row("Status") = "Locked"
        row("FileName") = Application.StartupPath & "\Files\GalbelioTechniques0125.mdb"
        row("IsTest") = "Y"
        row("NumSubBanks") = "15" ' need to use more than one or two digits
        row("ExpiryDate") = KeyExpiryDate
        row("IsCaseStudies") = "N"

        table.Rows.Add(row)

        Return table
    End Function
End Class
