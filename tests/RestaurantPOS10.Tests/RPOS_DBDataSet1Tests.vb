Imports System.Data.SqlClient
Imports RestaurantPOS10.RPOS_DBDataSet1TableAdapters

''' <summary>RPOS_DBDataSet1's WorkPeriodStartTableAdapter on RPOS_DB through the SQL Server stand-in, and its relations.</summary>
Public Class RPOS_DBDataSet1Tests

    <Fact>
    Public Sub WorkPeriodStartAdapter_InsertsFillsTypedUpdatesAndDeletes()
        Dim ta As New WorkPeriodStartTableAdapter()
        ta.Connection = New SqlConnection(TestEnv.UseDatabase())
        ' A random offset of 1 to 100,000,000 seconds from a fixed base makes these timestamps
        ' unlikely to match rows left by earlier runs, so each Single below finds just this run's
        ' row.
        Dim opened As Date = New Date(2001, 1, 1).AddSeconds(New Random().Next(1, 100000000))
        Assert.Equal(1, ta.Insert(opened, "Open"))
        Assert.Equal(1, ta.Insert(opened.AddHours(1), "Open"))

        Dim table As New RPOS_DBDataSet1.WorkPeriodStartDataTable()
        ta.Fill(table)
        Dim first As RPOS_DBDataSet1.WorkPeriodStartRow = table.Single(Function(r) r.WPStart = opened)
        Dim second As RPOS_DBDataSet1.WorkPeriodStartRow = table.Single(Function(r) r.WPStart = opened.AddHours(1))
        ' The IDs are read before Delete because a deleted DataRow's current values can no longer
        ' be read.
        Dim firstId As Integer = first.ID, secondId As Integer = second.ID
        Assert.NotEqual(firstId, secondId)
        ' Trim lets the comparison ignore trailing spaces stored with the value.
        Assert.Equal("Open", second.Status.Trim())
        first.Status = "Close"
        second.Delete()
        ' Update sends one UPDATE for the changed row and one DELETE for the removed row, so it
        ' reports 2 affected rows.
        Assert.Equal(2, ta.Update(table))

        ' GetData reloads the table from the database, so these checks see what was stored and not
        ' the in-memory rows.
        Dim back As RPOS_DBDataSet1.WorkPeriodStartDataTable = ta.GetData()
        Assert.Equal("Close", back.Single(Function(r) r.ID = firstId).Status.Trim())
        Assert.DoesNotContain(back, Function(r) r.ID = secondId)
    End Sub

    <Fact>
    Public Sub KitchenWithTwoCategories_NavigatesBothWays()
        ' No database is used here: the rows live only in the dataset, and the Kitchen–Category
        ' relation links them.
        Dim ds As New RPOS_DBDataSet1()
        Dim kitchen As RPOS_DBDataSet1.KitchenRow = ds.Kitchen.AddKitchenRow("Əsas", "Printer1", "True")
        ' Passing kitchen as the parent row sets the category's key to that kitchen.
        ' GetCategoryRows then walks from parent to children, and KitchenRow walks back.
        Dim soup As RPOS_DBDataSet1.CategoryRow = ds.Category.AddCategoryRow("Şorbalar", 18D, 0D, 0D, 0, kitchen)
        ds.Category.AddCategoryRow("Salatlar", 18D, 0D, 0D, 0, kitchen)
        Assert.Equal(2, kitchen.GetCategoryRows().Length)
        Assert.Equal("Əsas", soup.KitchenRow.Kitchenname)
    End Sub
End Class
