' A strongly typed ADO.NET dataset with two tables, Modifiers and NotesMaster, each typed so that
' its rows, lookups and events work with typed rows instead of plain DataRow objects. Each table
' builds its columns and key constraint in InitClass when it is constructed. InitVars re-reads the
' cached column fields by name after Clone or deserialization. New rows come from NewRow, which
' the base class routes through NewRowFromBuilder, so every row is of the typed row class. The
' base row events are re-raised as typed events, but only when a handler is attached.
' GetTypedTableSchema describes the table for XML serialization and adds the dataset schema to the
' caller's schema set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class RPOS_DBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ModifiersDataTable
        Inherits Global.System.Data.TypedTableBase(Of ModifiersRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddModifiersRow(ByVal MIM_ID As Integer, ByVal ModifierName As String, ByVal parentDishRowByFK_Modifiers_Dish As DishRow, ByVal Rate As Decimal, ByVal BackColor As Integer) As ModifiersRow
            ' NewRow goes through NewRowFromBuilder, which is why this cast succeeds; the row
            ' stays detached until Rows.Add below.
            Dim rowModifiersRow As ModifiersRow = CType(Me.NewRow, ModifiersRow)
            ' The values follow the column order that InitClass sets up: MIM_ID, ModifierName,
            ' Item, Rate and BackColor. Slot 2 (Item) starts as Nothing, so it stays null when no
            ' parent dish row is given.
            Dim columnValuesArray() As Object = New Object() {MIM_ID, ModifierName, Nothing, Rate, BackColor}
            If (Not (parentDishRowByFK_Modifiers_Dish) Is Nothing) Then
                ' Item takes the value in the first column of the parent dish row, which ties this
                ' modifier to that dish.
                columnValuesArray(2) = parentDishRowByFK_Modifiers_Dish(0)
            End If
            ' Assigning ItemArray sets all five columns in one step; a value that cannot be
            ' converted to its column's type throws here, before the row is added.
            rowModifiersRow.ItemArray = columnValuesArray
            ' Adding the row checks the unique key on MIM_ID, so a duplicate MIM_ID throws
            ' ConstraintException and the row is not added.
            Me.Rows.Add(rowModifiersRow)
            Return rowModifiersRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByMIM_ID(ByVal MIM_ID As Integer) As ModifiersRow
            ' Rows.Find searches on the primary key, which InitClass sets to MIM_ID. It returns
            ' Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {MIM_ID}), ModifiersRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance. InitVars then points the
            ' cached column fields at the columns found by name in the copy, so they refer to the
            ' clone's own columns.
            Dim cln As ModifiersDataTable = CType(MyBase.Clone, ModifiersDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a fresh table, for example during Clone.
            ' Because of this, the copy is a ModifiersDataTable and not a plain DataTable.
            Return New ModifiersDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            ' Each lookup is by column name. A name that is missing from the table leaves Nothing
            ' in that field instead of raising an error.
            Me.columnMIM_ID = MyBase.Columns("MIM_ID")
            Me.columnModifierName = MyBase.Columns("ModifierName")
            Me.columnItem = MyBase.Columns("Item")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnBackColor = MyBase.Columns("BackColor")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            ' Columns are added in the same order that AddModifiersRow's value array assumes.
            ' Reordering them here would put values into the wrong columns.
            Me.columnMIM_ID = New Global.System.Data.DataColumn("MIM_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIM_ID)
            Me.columnModifierName = New Global.System.Data.DataColumn("ModifierName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifierName)
            Me.columnItem = New Global.System.Data.DataColumn("Item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties only record the names the designer uses for this column's
            ' row property, table property and field.
            Me.columnItem.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Item")
            Me.columnItem.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ItemColumn")
            Me.columnItem.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnItem")
            Me.columnItem.ExtendedProperties.Add("Generator_UserColumnName", "Item")
            MyBase.Columns.Add(Me.columnItem)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnBackColor = New Global.System.Data.DataColumn("BackColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackColor)
            ' The last argument, true, makes MIM_ID the table's primary key, which FindByMIM_ID
            ' depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMIM_ID}, true))
            ' MIM_ID must be non-null and unique. The other columns accept DBNull, and the two
            ' string columns are limited to 250 characters.
            Me.columnMIM_ID.AllowDBNull = false
            Me.columnMIM_ID.Unique = true
            Me.columnModifierName.MaxLength = 250
            Me.columnItem.MaxLength = 250
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewModifiersRow() As ModifiersRow
            ' Returns a detached row. The caller fills it in and then adds it through Rows for it
            ' to become part of the table.
            Return CType(Me.NewRow, ModifiersRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, so every row in this table is a ModifiersRow and the
            ' casts in the other methods hold.
            Return New ModifiersRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ModifiersRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so the standard RowChanged event fires before the typed
            ' one. The typed event is raised only when at least one handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.ModifiersRowChangedEvent) Is Nothing) Then
                RaiseEvent ModifiersRowChanged(Me, New ModifiersRowChangeEvent(CType(e.Row, ModifiersRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowChanging fires before the change is applied. If a handler throws here, the
            ' exception propagates and the change is not made.
            MyBase.OnRowChanging(e)
            If (Not (Me.ModifiersRowChangingEvent) Is Nothing) Then
                RaiseEvent ModifiersRowChanging(Me, New ModifiersRowChangeEvent(CType(e.Row, ModifiersRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed Deleted event comes after the base notification, by which point the row is
            ' already marked deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ModifiersRowDeletedEvent) Is Nothing) Then
                RaiseEvent ModifiersRowDeleted(Me, New ModifiersRowChangeEvent(CType(e.Row, ModifiersRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row is marked deleted. If a handler throws, the delete is
            ' stopped.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ModifiersRowDeletingEvent) Is Nothing) Then
                RaiseEvent ModifiersRowDeleting(Me, New ModifiersRowChangeEvent(CType(e.Row, ModifiersRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveModifiersRow(ByVal row As ModifiersRow)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted. As a result, it is not part of a later update as a deletion.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type built here allows any number of XSD elements followed by one
            ' diffgram element. It carries the dataset namespace and this table's type name as
            ' fixed attributes.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RPOS_DBDataSet1 = New RPOS_DBDataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue let the schema part appear any number of
            ' times, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram part is required once; only the minimum is set, so the maximum stays at
            ' its default.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ModifiersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This is the whole dataset's schema, not just this table's. It is what gets added to
            ' the caller's set.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already has schemas with the same target namespace, each one is
            ' compared byte by byte with this one. An identical copy returns early, so the same
            ' schema is never added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the serialized form of this dataset's schema. It is written once
                    ' and reread for every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate, so it is truncated first; otherwise the
                        ' previous schema's bytes would remain after shorter output.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte comparison is
                        ' skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte at a time while their bytes match. The
                            ' loop stops at the first mismatch or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. For example, two
                            ' 500-byte schemas that are identical leave Position at 500.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams, whether the method returns early or
                    ' falls through.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is new to the set or when every schema already
            ' under it differed.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NotesMasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of NotesMasterRow)

        ''' <summary>
        ''' Cached column references are created by InitClass and rebound by InitVars; IDColumn and
        ''' NotesColumn return them.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn

        Private columnNotes As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            ' The columns and constraint are built between BeginInit and EndInit, so the table
            ' counts as initializing until its schema is complete.
            MyBase.New
            Me.TableName = "NotesMaster"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies table-level settings from an existing table but no columns or rows.
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's, so otherwise they keep following the dataset. The source table must
            ' belong to a dataset, because table.DataSet is read.
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the cached fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As NotesMasterRow
            Get
                ' The index is the position in Rows, not the ID value. An index out of range
                ' throws.
                Return CType(Me.Rows(index),NotesMasterRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, each after the matching
        ''' base notification.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event NotesMasterRowChanging As NotesMasterRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event NotesMasterRowChanged As NotesMasterRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event NotesMasterRowDeleting As NotesMasterRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event NotesMasterRowDeleted As NotesMasterRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AddNotesMasterRow(ByVal row As NotesMasterRow)
            ' The row must be detached and created by this table, for example with
            ' NewNotesMasterRow. A row that already belongs to a table is rejected.
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function AddNotesMasterRow(ByVal Notes As String) As NotesMasterRow
            Dim rowNotesMasterRow As NotesMasterRow = CType(Me.NewRow,NotesMasterRow)
            ' The ID slot is Nothing so that AutoIncrement assigns it. In an empty table,
            ' AddNotesMasterRow("No onions") gets ID -1 and the next call gets -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, Notes}
            rowNotesMasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNotesMasterRow)
            Return rowNotesMasterRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function FindByID(ByVal ID As Integer) As NotesMasterRow
            ' Looks up by the ID primary key and returns Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {ID}),NotesMasterRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars rebinds columnID and columnNotes to the clone's own columns, found by name.
            Dim cln As NotesMasterDataTable = CType(MyBase.Clone,NotesMasterDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NotesMasterDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNotes = MyBase.Columns("Notes")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            ' ID is added before Notes, matching the two-slot value array in AddNotesMasterRow.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            ' The last argument, true, makes ID the primary key that FindByID searches on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' With a seed of -1 and a step of -1, locally created IDs run -1, -2, -3 and so on,
            ' staying apart from zero and positive keys.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            ' Because ID is ReadOnly, its value cannot be changed once the row is in the table.
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            ' Notes is required, so adding a row whose Notes is Nothing throws
            ' NoNullAllowedException. Its length is limited to 250 characters.
            Me.columnNotes.AllowDBNull = false
            Me.columnNotes.MaxLength = 250
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function NewNotesMasterRow() As NotesMasterRow
            ' Returns a detached row whose ID is already filled by AutoIncrement. Notes must be
            ' set before the row is added.
            Return CType(Me.NewRow,NotesMasterRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base NewRow, so every row of this table is a NotesMasterRow.
            Return New NotesMasterRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NotesMasterRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed event follows the base notification and is raised only when a handler is
            ' attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.NotesMasterRowChangedEvent) Is Nothing) Then
                RaiseEvent NotesMasterRowChanged(Me, New NotesMasterRowChangeEvent(CType(e.Row,NotesMasterRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' A handler that throws during Changing stops the change before it is applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.NotesMasterRowChangingEvent) Is Nothing) Then
                RaiseEvent NotesMasterRowChanging(Me, New NotesMasterRowChangeEvent(CType(e.Row,NotesMasterRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NotesMasterRowDeletedEvent) Is Nothing) Then
                RaiseEvent NotesMasterRowDeleted(Me, New NotesMasterRowChangeEvent(CType(e.Row,NotesMasterRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting is raised before the row is marked deleted, so a throwing handler stops the
            ' delete.
            MyBase.OnRowDeleting(e)
            If (Not (Me.NotesMasterRowDeletingEvent) Is Nothing) Then
                RaiseEvent NotesMasterRowDeleting(Me, New NotesMasterRowChangeEvent(CType(e.Row,NotesMasterRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub RemoveNotesMasterRow(ByVal row As NotesMasterRow)
            ' Unlike calling Delete on the row, Remove drops it from Rows entirely, so no deletion
            ' is kept for a later update.
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class
