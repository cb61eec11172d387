' Holds the pizza catalogue tables of a typed DataSet as strongly typed tables whose rows, lookups
' and events use the PizzaMasterRow and PizzaSizeRow classes. PizzaMasterDataTable builds its
' seven columns in InitClass and keeps one field per column, which InitVars rebinds by name
' whenever a copy is made. New rows are created through NewRowFromBuilder so every cast to
' PizzaMasterRow holds, and Pizza_ID is a unique, non-null primary key that lookups rely on. Base
' row events are passed on as typed events only when a handler is attached. GetTypedTableSchema
' describes the table for XML serialization and registers the DataSet schema in a schema set
' unless a matching copy is already there.
Partial Public Class RPOS_DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PizzaMasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of PizzaMasterRow)
        
        ''' <summary>
        ''' The row must be one created by this table, for example from NewPizzaMasterRow; Rows.Add
        ''' throws if it belongs to another table or if its Pizza_ID is null or duplicates an
        ''' existing key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPizzaMasterRow(ByVal row As PizzaMasterRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call; the array order must match the column order set in
        ''' InitClass, so any change to the columns must be made in both places.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPizzaMasterRow(ByVal Pizza_ID As Integer, ByVal PizzaName As String, ByVal parentPizzaSizeRowByFK_PizzaMaster_PizzaSize As PizzaSizeRow, ByVal Description As String, ByVal Discount As Decimal, ByVal Rate As Decimal, ByVal BackColor As Integer) As PizzaMasterRow
            ' NewRow goes through NewRowFromBuilder, which is why this cast succeeds.
            Dim rowPizzaMasterRow As PizzaMasterRow = CType(Me.NewRow,PizzaMasterRow)
            ' The PizzaSize slot, index 2, starts as Nothing and is filled only from the parent
            ' size row below.
            Dim columnValuesArray() As Object = New Object() {Pizza_ID, PizzaName, Nothing, Description, Discount, Rate, BackColor}
            ' With a parent size row, its first column value is copied into PizzaSize, so the link
            ' is stored as a plain value and not as a reference to the row.
            If (Not (parentPizzaSizeRowByFK_PizzaMaster_PizzaSize) Is Nothing) Then
                columnValuesArray(2) = parentPizzaSizeRowByFK_PizzaMaster_PizzaSize(0)
            End If
            ' Values are set while the row is still detached; the unique and non-null checks on
            ' Pizza_ID run when the row is added on the next line.
            rowPizzaMasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPizzaMasterRow)
            Return rowPizzaMasterRow
        End Function
        
        ''' <summary>
        ''' Rows.Find needs a primary key, which InitClass sets by creating Constraint1 as a primary
        ''' key on Pizza_ID; returns Nothing when no row has the given id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPizza_ID(ByVal Pizza_ID As Integer) As PizzaMasterRow
            Return CType(Me.Rows.Find(New Object() {Pizza_ID}),PizzaMasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance from CreateInstance, but the
            ' column fields of the copy are still unset.
            Dim cln As PizzaMasterDataTable = CType(MyBase.Clone,PizzaMasterDataTable)
            ' Without this call, the copy's column fields would stay Nothing and every typed
            ' column access on the clone would fail.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PizzaMasterDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by its name, so renaming a column in InitClass without changing it
        ''' here leaves the matching field set to Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPizza_ID = MyBase.Columns("Pizza_ID")
            Me.columnPizzaName = MyBase.Columns("PizzaName")
            Me.columnPizzaSize = MyBase.Columns("PizzaSize")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnBackColor = MyBase.Columns("BackColor")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in the fixed order that the value array in AddPizzaMasterRow depends
        ''' on, then adds the constraints and length limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPizza_ID = New Global.System.Data.DataColumn("Pizza_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPizza_ID)
            Me.columnPizzaName = New Global.System.Data.DataColumn("PizzaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPizzaName)
            Me.columnPizzaSize = New Global.System.Data.DataColumn("PizzaSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPizzaSize)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnBackColor = New Global.System.Data.DataColumn("BackColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackColor)
            ' The final True makes this constraint the table's primary key, which FindByPizza_ID
            ' depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPizza_ID}, true))
            Me.columnPizza_ID.AllowDBNull = false
            Me.columnPizza_ID.Unique = true
            Me.columnPizzaName.MaxLength = 200
            Me.columnPizzaSize.MaxLength = 100
            ' 2147483647 is Integer.MaxValue, so in practice Description has no length limit,
            ' unlike the 200 and 100 character limits on the name and size.
            Me.columnDescription.MaxLength = 2147483647
        End Sub
        
        ''' <summary>
        ''' Returns a detached row holding the column defaults; it becomes part of the table only
        ''' after it is passed to AddPizzaMasterRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewPizzaMasterRow() As PizzaMasterRow
            Return CType(Me.NewRow,PizzaMasterRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this for every new row, so all rows of this table are PizzaMasterRow
        ''' instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PizzaMasterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PizzaMasterRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first; the typed event is raised only when a handler is attached,
        ''' so no event arguments are created otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PizzaMasterRowChangedEvent) Is Nothing) Then
                RaiseEvent PizzaMasterRowChanged(Me, New PizzaMasterRowChangeEvent(CType(e.Row,PizzaMasterRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed, so a handler of the typed event sees the row as it
        ''' is being changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PizzaMasterRowChangingEvent) Is Nothing) Then
                RaiseEvent PizzaMasterRowChanging(Me, New PizzaMasterRowChangeEvent(CType(e.Row,PizzaMasterRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted; the row remains in the collection until changes
        ''' are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PizzaMasterRowDeletedEvent) Is Nothing) Then
                RaiseEvent PizzaMasterRowDeleted(Me, New PizzaMasterRowChangeEvent(CType(e.Row,PizzaMasterRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a row is marked deleted, with the typed row and the action passed through
        ''' from the base arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PizzaMasterRowDeletingEvent) Is Nothing) Then
                RaiseEvent PizzaMasterRowDeleting(Me, New PizzaMasterRowChangeEvent(CType(e.Row,PizzaMasterRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, unlike Delete, which only marks
        ''' it deleted, so no deletion is left to pass on to the database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovePizzaMasterRow(ByVal row As PizzaMasterRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table as two wildcard particles, any number of XML
        ''' Schema elements followed by one required diffgram element, plus fixed namespace and
        ''' tableTypeName attributes. It then makes sure the DataSet schema is present in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RPOS_DBDataSet = New RPOS_DBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Taken from a fresh DataSet instance, so the fixed value is the DataSet's namespace
            ' and not the namespace of any particular table instance.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PizzaMasterDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Compares only against schemas that share the DataSet schema's target namespace; with
            ' none present, the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once and compared with each candidate schema
                    ' in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The stream is emptied first so that bytes from the previous candidate
                        ' cannot take part in the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte scan runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, and the type is returned
                            ' without adding the schema a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early return inside the loop, so both
                    ' memory streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no matching schema was found, so the DataSet schema is registered
            ' exactly once on this path.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PizzaSizeDataTable
        Inherits Global.System.Data.TypedTableBase(Of PizzaSizeRow)
        
        ''' <summary>
        ''' Sets the table name first, then sets up the columns between BeginInit and EndInit so
        ''' that initialization is finished as one step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PizzaSize"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table; table.DataSet must not be Nothing, because its
        ''' properties are read for comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only settings that differ from the owning DataSet are copied, so matching ones
            ' continue to follow the DataSet once this table is added to it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, so two culture objects with the same name count
            ' as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the table from the serialized data, then InitVars runs
        ''' before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SizeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the stored column field, which is Nothing until the column setup has
                ' assigned it.
                Return Me.columnSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows that are marked deleted but
                ' not yet removed.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PizzaSizeRow
            Get
                ' The index must be from 0 to Count minus 1; the row collection throws for any
                ' other value.
                Return CType(Me.Rows(index),PizzaSizeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events for the PizzaSize table, raised alongside the base DataTable row events and
        ''' receiving PizzaSizeRow arguments.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PizzaSizeRowChanging As PizzaSizeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PizzaSizeRowChanged As PizzaSizeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PizzaSizeRowDeleting As PizzaSizeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PizzaSizeRowDeleted As PizzaSizeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPizzaSizeRow(ByVal row As PizzaSizeRow)
            ' As with PizzaMaster rows, the row must come from this table, or Rows.Add throws and
            ' the table is not changed.
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
