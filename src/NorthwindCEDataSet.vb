' The data set of the Northwind database: its four tables with the columns that the form binds, and
' the table adapters that fill them and write their changes back.
<System.ComponentModel.DesignerCategory("code")>
Public Class NorthwindCEDataSet
    Inherits DataSet

    Public Sub New()
        Dim customers = Tables.Add("Customers")
        customers.PrimaryKey = {customers.Columns.Add("Customer ID", GetType(String))}
        customers.Columns.Add("Company Name", GetType(String))

        Dim employees = Tables.Add("Employees")
        employees.PrimaryKey = {employees.Columns.Add("Employee ID", GetType(Integer))}
        employees.Columns.Add("Last Name", GetType(String))
        employees.Columns.Add("Photo", GetType(Byte()))

        Dim shippers = Tables.Add("Shippers")
        shippers.PrimaryKey = {shippers.Columns.Add("Shipper ID", GetType(Integer))}
        shippers.Columns.Add("Company Name", GetType(String))

        Dim orders = Tables.Add("Orders")
        ' The database gives a new order its id; until then it holds a temporary negative one.
        Dim orderID = orders.Columns.Add("Order ID", GetType(Integer))
        orderID.AutoIncrement = True
        orderID.AutoIncrementSeed = -1
        orderID.AutoIncrementStep = -1
        orders.PrimaryKey = {orderID}
        orders.Columns.Add("Customer ID", GetType(String))
        orders.Columns.Add("Employee ID", GetType(Integer))
        For Each name In {"Ship Name", "Ship Address", "Ship City", "Ship Region", "Ship Postal Code", "Ship Country"}
            orders.Columns.Add(name, GetType(String))
        Next
        orders.Columns.Add("Ship Via", GetType(Integer))
        ' Under Mono a NULL date ends the program as soon as the order is shown: a new order starts with today.
        For Each name In {"Order Date", "Required Date", "Shipped Date"}
            orders.Columns.Add(name, GetType(Date)).DefaultValue = Date.Today
        Next
        orders.Columns.Add("Freight", GetType(Decimal))
    End Sub

    Public ReadOnly Property Customers As DataTable
        Get
            Return Tables("Customers")
        End Get
    End Property

    Public ReadOnly Property Employees As DataTable
        Get
            Return Tables("Employees")
        End Get
    End Property

    Public ReadOnly Property Orders As DataTable
        Get
            Return Tables("Orders")
        End Get
    End Property
End Class

Namespace NorthwindCEDataSetTableAdapters

    ' What every table adapter does: it reads and writes the table of the data set that its class is
    ' named after (OrdersTableAdapter: Orders), column by column as the data set defines it.
    Public MustInherit Class NorthwindCETableAdapter
        Inherits System.ComponentModel.Component

        Private ReadOnly connection As New SqlCeConnection("Data Source=|DataDirectory|Northwind.sdf")

        Public Property ClearBeforeFill As Boolean

        Friend ReadOnly Property TableName As String
            Get
                Return Me.GetType().Name.Replace("TableAdapter", "")
            End Get
        End Property

        Public Function Fill(dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return Adapter(dataTable).Fill(dataTable)
        End Function

        Friend Function Update(dataRows As DataRow()) As Integer
            If dataRows.Length = 0 Then Return 0
            Return Adapter(dataRows(0).Table).Update(dataRows)
        End Function

        Private Function Adapter(table As DataTable) As SqlCeDataAdapter
            Dim columns = table.Columns.Cast(Of DataColumn)().ToList()
            Dim written = columns.Where(Function(column) Not column.AutoIncrement).ToList()
            Dim key = table.PrimaryKey(0)
            Dim list = Function(some As IEnumerable(Of DataColumn), format As String) _
                String.Join(", ", some.Select(Function(column) String.Format(format, column.ColumnName, column.Ordinal)))
            Dim where = String.Format(" WHERE [{0}] = @Original_{1}", key.ColumnName, key.Ordinal)
            Dim result = New SqlCeDataAdapter With {
                .SelectCommand = Command($"SELECT {list(columns, "[{0}]")} FROM [{TableName}]", {}),
                .InsertCommand = Command($"INSERT INTO [{TableName}] ({list(written, "[{0}]")}) VALUES ({list(written, "@p{1}")})", written),
                .UpdateCommand = Command($"UPDATE [{TableName}] SET {list(written, "[{0}] = @p{1}")}{where}", written, key),
                .DeleteCommand = Command($"DELETE FROM [{TableName}]{where}", {}, key)}
            AddHandler result.RowUpdated, AddressOf OnRowUpdated
            Return result
        End Function

        ' A command whose parameters take the row's current values of the columns, and the original key.
        Private Function Command(sql As String, current As IEnumerable(Of DataColumn), Optional key As DataColumn = Nothing) As SqlCeCommand
            Dim result = New SqlCeCommand(sql, connection)
            For Each column In current
                result.Parameters.AddWithValue("@p" & column.Ordinal, Nothing).SourceColumn = column.ColumnName
            Next
            If key IsNot Nothing Then
                With result.Parameters.AddWithValue("@Original_" & key.Ordinal, Nothing)
                    .SourceColumn = key.ColumnName
                    .SourceVersion = DataRowVersion.Original
                End With
            End If
            Return result
        End Function

        ' A new row takes the id that the database gave it.
        Private Sub OnRowUpdated(sender As Object, e As RowUpdatedEventArgs)
            Dim key = e.Row.Table.PrimaryKey(0)
            If e.StatementType = StatementType.Insert AndAlso key.AutoIncrement Then
                e.Row(key) = New SqlCeCommand("SELECT @@IDENTITY", connection).ExecuteScalar()
            End If
        End Sub
    End Class

    Public Class CustomersTableAdapter
        Inherits NorthwindCETableAdapter
    End Class

    Public Class EmployeesTableAdapter
        Inherits NorthwindCETableAdapter
    End Class

    Public Class ShippersTableAdapter
        Inherits NorthwindCETableAdapter
    End Class

    Public Class OrdersTableAdapter
        Inherits NorthwindCETableAdapter
    End Class

    ' Writes every change of the data set back through the adapters that are set.
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property CustomersTableAdapter As CustomersTableAdapter
        Public Property EmployeesTableAdapter As EmployeesTableAdapter
        Public Property ShippersTableAdapter As ShippersTableAdapter
        Public Property OrdersTableAdapter As OrdersTableAdapter

        ' Inserts, then updates, then deletes; the tables that orders point at come first, and last for deletes.
        Public Function UpdateAll(dataSet As NorthwindCEDataSet) As Integer
            Dim adapters = New NorthwindCETableAdapter() {CustomersTableAdapter, EmployeesTableAdapter, ShippersTableAdapter, OrdersTableAdapter}.
                Where(Function(adapter) adapter IsNot Nothing).ToList()
            Dim count = 0
            For Each state In {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
                If state = DataViewRowState.Deleted Then adapters.Reverse()
                For Each adapter In adapters
                    count += adapter.Update(dataSet.Tables(adapter.TableName).Select("", "", state))
                Next
            Next
            Return count
        End Function
    End Class
End Namespace
