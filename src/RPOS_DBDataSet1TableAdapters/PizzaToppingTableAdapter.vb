' Moves rows of the dbo.PizzaTopping SQL Server table to and from the PizzaTopping table of the
' typed RPOS_DBDataSet1 dataset. A single SqlDataAdapter, its connection and a one-slot command
' array are built lazily the first time the Adapter, Connection or CommandCollection property is
' read, and every later call reuses them. As a result, the connection and any transaction assigned
' to this object are shared state across every operation it performs. Fill and GetData read
' through the SELECT in slot 0. The Update overloads that take a table, dataset or rows pass
' changed rows to the adapter, while Insert, Delete and the field-by-field Update overloads fill
' the adapter's command parameters by position and execute them directly. Delete and Update match
' every original column value, so a row that changed since it was read is left alone and the call
' reports zero rows.
Option Strict Off
Option Explicit On

Namespace RPOS_DBDataSet1TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PizzaToppingTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built by InitAdapter on the first read of Adapter. It holds the table mapping and the
        ''' INSERT, UPDATE and DELETE commands, while its SelectCommand is reassigned on every Fill
        ''' or GetData call.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Built by InitConnection only if Connection is read before anything was assigned; once
        ''' the Connection setter runs, its value is used and the default is never created.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Nothing until a caller sets Transaction; whatever is assigned stays attached to every
        ''' command until Transaction is set again.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' One-element array whose slot 0 holds the SELECT used by Fill and GetData; it is filled
        ''' lazily by InitCommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Read only by Fill; GetData ignores it because it always loads into a brand-new table.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Fill replaces the table's rows by default; setting ClearBeforeFill to False makes
            ' Fill add to the rows already present instead.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The first access builds the adapter and all three write commands; InitAdapter
                ' reads Connection, which may in turn create the default connection.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' With nothing assigned yet, the first read creates a connection from the fixed
                ' connection string in InitConnection, and later reads return that same object.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter is touched. A not-yet-built adapter is
                ' created by the next line, and because InitAdapter reads Me.Connection, the new
                ' commands pick up this value instead of building a default connection.
                Me._connection = value
                ' Each write command is pointed at the same connection, so a caller can run this
                ' adapter on a connection it opened itself or shares with other adapters.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection builds the SELECT command if it does not exist yet, so
                ' the SELECT also moves to the new connection.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' SqlClient runs a command under a transaction only when the command's connection
                ' is that transaction's connection, so assign the matching Connection before this.
                ' Assigning Nothing detaches every command from the transaction again.
                Me._transaction = value
                Dim i As Integer = 0
                ' No per-element null check is needed here because InitCommandCollection fills
                ' every slot, and reading CommandCollection builds the array if it is missing.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter builds the write commands if they do not exist yet, so they join
                ' the transaction now rather than being created later outside it.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built on first use. The Connection and Transaction setters also trigger this
                ' through their loops, so the SELECT always follows the current connection and
                ' transaction.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            ' Builds every write command up front. Their parameter lists are positional contracts:
            ' Insert, Delete and Update address parameters by index, so the order added here must
            ' not change.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' The adapter names the first result set of a query "Table". Mapping that name to
            ' PizzaTopping makes Fill load into the typed table, and the six column names map one
            ' to one.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PizzaTopping"
            tableMapping.ColumnMappings.Add("T_ID", "T_ID")
            tableMapping.ColumnMappings.Add("ToppingName", "ToppingName")
            tableMapping.ColumnMappings.Add("ToppingSize", "ToppingSize")
            tableMapping.ColumnMappings.Add("PizzaSize", "PizzaSize")
            tableMapping.ColumnMappings.Add("Rate", "Rate")
            tableMapping.ColumnMappings.Add("BackColor", "BackColor")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The row is deleted only if T_ID and every other column still hold their original
            ' values. Each nullable column gets an IsNull flag because NULL = NULL is not true in
            ' SQL. For example, an original ToppingName of NULL sends flag 1 and DBNull, so only
            ' the IS NULL branch can match. An original "Cheese" sends flag 0 and "Cheese", so
            ' only the equality branch can match.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[PizzaTopping] WHERE (([T_ID] = @Original_T_ID) AND ((@IsNull_T"& _ 
                "oppingName = 1 AND [ToppingName] IS NULL) OR ([ToppingName] = @Original_ToppingN"& _ 
                "ame)) AND ((@IsNull_ToppingSize = 1 AND [ToppingSize] IS NULL) OR ([ToppingSize]"& _ 
                " = @Original_ToppingSize)) AND ((@IsNull_PizzaSize = 1 AND [PizzaSize] IS NULL) "& _ 
                "OR ([PizzaSize] = @Original_PizzaSize)) AND ((@IsNull_Rate = 1 AND [Rate] IS NUL"& _ 
                "L) OR ([Rate] = @Original_Rate)) AND ((@IsNull_BackColor = 1 AND [BackColor] IS "& _ 
                "NULL) OR ([BackColor] = @Original_BackColor)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Index 0 is T_ID. Each further column takes a flag and an original value as a pair:
            ' ToppingName at 1 and 2, ToppingSize at 3 and 4, PizzaSize at 5 and 6, Rate at 7 and
            ' 8, and BackColor at 9 and 10. Delete writes to exactly these indexes.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_T_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The True argument is SourceColumnNullMapping. When the adapter runs this command
            ' during a row-based Update, it sets the flag to 1 if the row's original value is null
            ' and to 0 otherwise; Delete does the same by hand.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ToppingName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToppingName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ToppingName", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToppingName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ToppingSize", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToppingSize", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ToppingSize", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToppingSize", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PizzaSize", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PizzaSize", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PizzaSize", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PizzaSize", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Rate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Rate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Precision 18 and scale 2 describe Rate as a decimal with two digits after the point.
            ' The same settings are used for Rate in every command.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Rate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Rate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BackColor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackColor", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackColor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackColor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The INSERT writes all six columns including T_ID, so the caller supplies the key.
            ' The SELECT after the CRLF re-reads the row by that T_ID, so when the adapter runs
            ' this command the DataRow is refreshed with the values the database stored.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[PizzaTopping] ([T_ID], [ToppingName], [ToppingSize], [PizzaSize"& _ 
                "], [Rate], [BackColor]) VALUES (@T_ID, @ToppingName, @ToppingSize, @PizzaSize, @"& _ 
                "Rate, @BackColor);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT T_ID, ToppingName, ToppingSize, PizzaS"& _ 
                "ize, Rate, BackColor FROM PizzaTopping WHERE (T_ID = @T_ID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' These use the Current row version, so during an adapter-driven Update they read the
            ' row's new values. Indexes 0 to 5 are T_ID, ToppingName, ToppingSize, PizzaSize, Rate
            ' and BackColor, which Insert relies on.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@T_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToppingName", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToppingName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToppingSize", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToppingSize", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PizzaSize", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PizzaSize", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Rate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackColor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackColor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The UPDATE sets all six columns, including T_ID, behind the same original-value
            ' WHERE clause as the DELETE, so it changes nothing if the stored row no longer
            ' matches what was read. The trailing SELECT filters on @T_ID, the new key, so the
            ' refreshed row is found even when the key itself was changed.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[PizzaTopping] SET [T_ID] = @T_ID, [ToppingName] = @ToppingName, [To"& _ 
                "ppingSize] = @ToppingSize, [PizzaSize] = @PizzaSize, [Rate] = @Rate, [BackColor]"& _ 
                " = @BackColor WHERE (([T_ID] = @Original_T_ID) AND ((@IsNull_ToppingName = 1 AND"& _ 
                " [ToppingName] IS NULL) OR ([ToppingName] = @Original_ToppingName)) AND ((@IsNul"& _ 
                "l_ToppingSize = 1 AND [ToppingSize] IS NULL) OR ([ToppingSize] = @Original_Toppi"& _ 
                "ngSize)) AND ((@IsNull_PizzaSize = 1 AND [PizzaSize] IS NULL) OR ([PizzaSize] = "& _ 
                "@Original_PizzaSize)) AND ((@IsNull_Rate = 1 AND [Rate] IS NULL) OR ([Rate] = @O"& _ 
                "riginal_Rate)) AND ((@IsNull_BackColor = 1 AND [BackColor] IS NULL) OR ([BackCol"& _ 
                "or] = @Original_BackColor)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT T_ID, ToppingName, ToppingSize"& _ 
                ", PizzaSize, Rate, BackColor FROM PizzaTopping WHERE (T_ID = @T_ID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 to 5 hold the new values in INSERT order. Indexes 6 to 16 repeat the
            ' DELETE layout shifted by six, so the original T_ID is at 6 and Rate's flag and
            ' original value sit at 7+6=13 and 8+6=14.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@T_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToppingName", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToppingName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToppingSize", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToppingSize", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PizzaSize", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PizzaSize", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Rate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackColor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackColor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_T_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "T_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ToppingName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToppingName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ToppingName", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToppingName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ToppingSize", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToppingSize", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ToppingSize", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToppingSize", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PizzaSize", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PizzaSize", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PizzaSize", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PizzaSize", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Rate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Rate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Rate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Rate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BackColor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackColor", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackColor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackColor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' This default is only used when no other connection was assigned first. It relies on
            ' integrated Windows authentication, so the account running the program needs rights
            ' on the database.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = "Data Source=dbhost.example\SQLEXPRESS;Initial Catalog=RPOS_DB_VAT;Integrated Security=True"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' The bound 0 is an upper bound, which gives an array with exactly one element.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' The SELECT is tied to whichever connection is current when the array is built; later
            ' changes reach it through the Connection setter.
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT T_ID, ToppingName, ToppingSize, PizzaSize, Rate, BackColor FROM dbo.PizzaT"& _ 
                "opping"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As RPOS_DBDataSet1.PizzaToppingDataTable) As Integer
            ' Reassigned on every call, so Fill always runs slot 0's SELECT even if the adapter's
            ' SelectCommand was changed elsewhere.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When ClearBeforeFill is False the table is not emptied, and newly read rows are
            ' added to those already present.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Adapter.Fill opens a closed connection itself and closes it again afterwards. The
            ' return value is the number of rows loaded, which is 0 for an empty database table.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As RPOS_DBDataSet1.PizzaToppingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A fresh table is created on every call, so earlier results are never mixed in and
            ' ClearBeforeFill has no effect.
            Dim dataTable As RPOS_DBDataSet1.PizzaToppingDataTable = New RPOS_DBDataSet1.PizzaToppingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As RPOS_DBDataSet1.PizzaToppingDataTable) As Integer
            ' Each added, modified or deleted row goes through the INSERT, UPDATE or DELETE
            ' command built in InitAdapter. If an UPDATE or DELETE affects zero rows because of
            ' the original-value check, the adapter throws DBConcurrencyException. The result is
            ' the count of rows written.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As RPOS_DBDataSet1) As Integer
            ' Only the dataset's PizzaTopping table is written; other tables in the dataset are
            ' left alone.
            Return Me.Adapter.Update(dataSet, "PizzaTopping")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The single row is wrapped in a one-element array so it follows the same path as the
            ' array overload.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Unchanged rows are skipped. Each changed row is sent with the command that matches
            ' its state, and the concurrency rule from the table overload applies.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_T_ID As Integer, ByVal Original_ToppingName As String, ByVal Original_ToppingSize As String, ByVal Original_PizzaSize As String, ByVal Original_Rate As Global.System.Nullable(Of Decimal), ByVal Original_BackColor As Global.System.Nullable(Of Integer)) As Integer
            ' T_ID is a non-nullable Integer, so it needs no flag. The remaining arguments fill
            ' the flag-and-value pairs at the indexes fixed in InitAdapter.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_T_ID,Integer)
            ' A string of Nothing stands for an original NULL: flag 1 with DBNull makes the WHERE
            ' clause test IS NULL. Otherwise flag 0 with the text makes it test equality.
            If (Original_ToppingName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ToppingName,String)
            End If
            If (Original_ToppingSize Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ToppingSize,String)
            End If
            If (Original_PizzaSize Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_PizzaSize,String)
            End If
            ' Nullable numbers are tested with HasValue rather than Is Nothing. The branches are
            ' therefore swapped compared with the strings, but the flags mean the same thing: 0
            ' comes with a value, 1 comes with DBNull.
            If (Original_Rate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Rate.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_BackColor.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_BackColor.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            ' The state is recorded so that Finally closes only a connection this method opened. A
            ' connection the caller already opened, for example to run a transaction, stays open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flag set, so the Open bit is masked out. For Closed (0), 0 And
            ' Open gives 0, which differs from Open, so the connection is opened.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows deleted. It is 0 when T_ID is gone or any original
                ' value no longer matches; no exception is raised for 0 here, unlike the
                ' adapter-driven Update overloads.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Runs even when ExecuteNonQuery throws, so a failed command does not leave open a
                ' connection that this method opened.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal T_ID As Integer, ByVal ToppingName As String, ByVal ToppingSize As String, ByVal PizzaSize As String, ByVal Rate As Global.System.Nullable(Of Decimal), ByVal BackColor As Global.System.Nullable(Of Integer)) As Integer
            ' Indexes follow the INSERT parameter order from InitAdapter. Null arguments become
            ' DBNull, so the column is stored as NULL, and no flags are needed because an insert
            ' has no WHERE clause.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(T_ID,Integer)
            If (ToppingName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ToppingName,String)
            End If
            If (ToppingSize Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ToppingSize,String)
            End If
            If (PizzaSize Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PizzaSize,String)
            End If
            ' Rate is sent with the precision and scale set in InitAdapter; an empty Nullable
            ' stores NULL.
            If (Rate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Rate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (BackColor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(BackColor.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            ' Same open-then-restore pattern as Delete, so a caller-opened connection or
            ' transaction is left as it was.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery discards the trailing SELECT's row and returns the INSERT's
                ' affected count. Database errors, such as a rejected duplicate, surface as a
                ' SqlException after the connection state has been restored.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal T_ID As Integer, ByVal ToppingName As String, ByVal ToppingSize As String, ByVal PizzaSize As String, ByVal Rate As Global.System.Nullable(Of Decimal), ByVal BackColor As Global.System.Nullable(Of Integer), ByVal Original_T_ID As Integer, ByVal Original_ToppingName As String, ByVal Original_ToppingSize As String, ByVal Original_PizzaSize As String, ByVal Original_Rate As Global.System.Nullable(Of Decimal), ByVal Original_BackColor As Global.System.Nullable(Of Integer)) As Integer
            ' New values go to indexes 0 to 5, with DBNull for nulls. Original values go to
            ' indexes 6 to 16 with IsNull flags, following Delete's 0 to 10 layout shifted by six.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(T_ID,Integer)
            If (ToppingName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ToppingName,String)
            End If
            If (ToppingSize Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ToppingSize,String)
            End If
            If (PizzaSize Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PizzaSize,String)
            End If
            If (Rate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Rate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (BackColor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(BackColor.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            ' From here on, each original value pairs with its flag exactly as in Delete. For
            ' example, an original ToppingName of "Cheese" sets index 7 to 0 and index 8 to
            ' "Cheese".
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_T_ID,Integer)
            If (Original_ToppingName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_ToppingName,String)
            End If
            If (Original_ToppingSize Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_ToppingSize,String)
            End If
            If (Original_PizzaSize Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_PizzaSize,String)
            End If
            ' Rate's pair sits at 13 and 14, and BackColor's pair below sits at 15 and 16,
            ' matching the shifted layout.
            If (Original_Rate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Rate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_BackColor.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_BackColor.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            ' Open and restore work as in Delete and Insert, so the caller's connection state is
            ' kept.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows updated. A result of 0 means no stored row matched
                ' all the originals, and nothing was written.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ToppingName As String, ByVal ToppingSize As String, ByVal PizzaSize As String, ByVal Rate As Global.System.Nullable(Of Decimal), ByVal BackColor As Global.System.Nullable(Of Integer), ByVal Original_T_ID As Integer, ByVal Original_ToppingName As String, ByVal Original_ToppingSize As String, ByVal Original_PizzaSize As String, ByVal Original_Rate As Global.System.Nullable(Of Decimal), ByVal Original_BackColor As Global.System.Nullable(Of Integer)) As Integer
            ' Passes Original_T_ID as the new T_ID, so the SET clause writes the key back
            ' unchanged. For example, calling it with new values and Original_T_ID 7 updates row
            ' 7, leaves its T_ID at 7, and returns what the full overload returns.
            Return Me.Update(Original_T_ID, ToppingName, ToppingSize, PizzaSize, Rate, BackColor, Original_T_ID, Original_ToppingName, Original_ToppingSize, Original_PizzaSize, Original_Rate, Original_BackColor)
        End Function
    End Class
    
End Namespace
