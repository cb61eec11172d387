Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the stand-ins' addresses from the environment that .ci/run sets, and a
''' catcher that closes the message boxes a test's path shows and keeps their texts.
''' </summary>
Public Module TestEnv

    ''' <summary>Points ConnectionString.cs at the SQL Server stand-in (RPOS_SQL_SERVER = "127.0.0.1,port").</summary>
    Public Function UseDatabase() As String
        Dim server As String = Environment.GetEnvironmentVariable("RPOS_SQL_SERVER")
        Assert.False(String.IsNullOrEmpty(server), "RPOS_SQL_SERVER is not set: start stubs/SqlServer (see README)")
        RestaurantPOS10.ConnectionString.cs = "Data Source=" & server & ";Initial Catalog=RPOS_DB;User ID=sa;Password=sa"
        Return RestaurantPOS10.ConnectionString.cs
    End Function

    ''' <summary>Runs action; every message box it shows is closed and its text kept, in order.</summary>
    Public Function CatchMessages(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If f.GetType().Name.Contains("MessageBox") Then
                        Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        texts.Add(If(field Is Nothing, f.Text, CStr(field.GetValue(f))))
                        f.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return texts
    End Function
End Module
