Imports System.Data.SqlClient
Imports RestaurantPOS10.RPOS_DBDataSetTableAdapters

''' <summary>RPOS_DBDataSet's ExpenseTableAdapter on RPOS_DB through the SQL Server stand-in.</summary>
Public Class RPOS_DBDataSetTests

    ''' <summary>
    ''' Each call points ConnectionString.cs at the database and gives an adapter with its own
    ''' connection. The concurrency test relies on this to change a row through a second adapter.
    ''' </summary>
    Private Shared Function NewAdapter() As ExpenseTableAdapter
        Dim ta As New ExpenseTableAdapter()
        ta.Connection = New SqlConnection(TestEnv.UseDatabase())
        Return ta
    End Function

    <Fact>
    Public Sub ExpenseAdapter_InsertsFillsTypedUpdatesAndDeletes()
        Dim ta As ExpenseTableAdapter = NewAdapter()
        ' Eight characters of a new GUID make the expense names unique to this run, so Single
        ' matches only the rows inserted here.
        Dim key As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Assert.Equal(1, ta.Insert("Rent " & key, "Office"))
        Assert.Equal(1, ta.Insert("Tea " & key, "Office"))

        Dim table As New RPOS_DBDataSet.ExpenseDataTable()
        ta.Fill(table)
        Dim rent As RPOS_DBDataSet.ExpenseRow = table.Single(Function(r) r.ExpenseName = "Rent " & key)
        Dim tea As RPOS_DBDataSet.ExpenseRow = table.Single(Function(r) r.ExpenseName = "Tea " & key)
        Assert.Equal("Office", rent.ExpenseType)
        rent.ExpenseType = "Building"
        tea.Delete()
        ' One changed row and one deleted row give 2 affected rows.
        Assert.Equal(2, ta.Update(table))

        Dim back As RPOS_DBDataSet.ExpenseDataTable = ta.GetData()
        Assert.Equal("Building", back.Single(Function(r) r.ExpenseName = "Rent " & key).ExpenseType)
        Assert.DoesNotContain(back, Function(r) r.ExpenseName = "Tea " & key)
    End Sub

    <Fact>
    Public Sub ExpenseAdapter_UpdateOfRowChangedSinceFill_ThrowsConcurrency()
        Dim ta As ExpenseTableAdapter = NewAdapter()
        Dim name As String = "Fuel " & Guid.NewGuid().ToString("N").Substring(0, 8)
        ta.Insert(name, "Office")
        ' GetData fixes the row's original values as they stand now, and those are what the later
        ' Update compares against.
        Dim table As RPOS_DBDataSet.ExpenseDataTable = ta.GetData()

        ' A second adapter changes the stored row after it was loaded and affects exactly 1 row.
        Assert.Equal(1, NewAdapter().Update("Travel", name, "Office"))
        table.Single(Function(r) r.ExpenseName = name).ExpenseType = "Building"
        ' The table's original values no longer match the stored row, so its UPDATE affects no
        ' rows and the adapter raises DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() ta.Update(table))
    End Sub
End Class
