' Defines a typed table of ordered dish lines for a bill. Besides the auto-numbered OP_ID key and
' a BillID that links each line to a RestaurantPOS_BillingInfoEBRow, it holds columns for dish,
' rate, quantity, amount, the VATPer/STPer/SCPer/DiscountPer percentage and amount pairs, total,
' notes, category and Rcost. InitClass builds the columns and the key constraint, and InitVars
' points the column fields back at a table's columns by name, which Clone relies on. The typed
' add, find and remove methods wrap Rows, and the On* overrides re-raise the DataTable row events
' as typed events. GetTypedTableSchema describes the table as an XML schema type and adds the
' dataset schema to a schema set only once.
Option Strict Off
Option Explicit On

Partial Public Class RPOS_DBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RestaurantPOS_OrderedProductBillEBDataTable
        Inherits Global.System.Data.TypedTableBase(Of RestaurantPOS_OrderedProductBillEBRow)
        
        ''' <summary>
        ''' Each column property returns the cached DataColumn field, so callers skip a name lookup
        ''' in Columns. After Clone the field points at the clone's own column only because InitVars
        ''' has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVATPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVATAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property STPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property STAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RcostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows marked Deleted until AcceptChanges removes them, so
                ' it can be larger than the number of live lines.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RestaurantPOS_OrderedProductBillEBRow
            Get
                ' Rows(index) throws for an index outside 0 to Count-1. The cast holds because
                ' NewRowFromBuilder makes every row of this table a
                ' RestaurantPOS_OrderedProductBillEBRow.
                Return CType(Me.Rows(index),RestaurantPOS_OrderedProductBillEBRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only from the On* overrides below, after the base
        ''' DataTable has handled the change, and only when a handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RestaurantPOS_OrderedProductBillEBRowChanging As RestaurantPOS_OrderedProductBillEBRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RestaurantPOS_OrderedProductBillEBRowChanged As RestaurantPOS_OrderedProductBillEBRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RestaurantPOS_OrderedProductBillEBRowDeleting As RestaurantPOS_OrderedProductBillEBRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RestaurantPOS_OrderedProductBillEBRowDeleted As RestaurantPOS_OrderedProductBillEBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddRestaurantPOS_OrderedProductBillEBRow(ByVal row As RestaurantPOS_OrderedProductBillEBRow)
            ' The row must come from NewRestaurantPOS_OrderedProductBillEBRow on this table and
            ' must not be added yet; Rows.Add throws otherwise, or when its OP_ID breaks the
            ' unique key.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRestaurantPOS_OrderedProductBillEBRow(ByVal parentRestaurantPOS_BillingInfoEBRowByFK_RestaurantPOS_OrderedProductBillEB_RestaurantPOS_BillingInfoEB As RestaurantPOS_BillingInfoEBRow, ByVal Dish As String, ByVal Rate As Decimal, ByVal Quantity As Decimal, ByVal Amount As Decimal, ByVal VATPer As Decimal, ByVal VATAmount As Decimal, ByVal STPer As Decimal, ByVal STAmount As Decimal, ByVal SCPer As Decimal, ByVal SCAmount As Decimal, ByVal DiscountPer As Decimal, ByVal DiscountAmount As Decimal, ByVal TotalAmount As Decimal, ByVal Notes As String, ByVal Category As String, ByVal Rcost As Decimal) As RestaurantPOS_OrderedProductBillEBRow
            ' NewRow fills defaults, including the next OP_ID from the auto-increment settings in
            ' InitClass.
            Dim rowRestaurantPOS_OrderedProductBillEBRow As RestaurantPOS_OrderedProductBillEBRow = CType(Me.NewRow,RestaurantPOS_OrderedProductBillEBRow)
            ' The array positions must follow the column order that InitClass adds: 0 OP_ID, 1
            ' BillID, then Dish through Rcost. OP_ID is left Nothing so that the auto-increment
            ' value from NewRow stays in place. BillID is left Nothing unless a parent row is
            ' given.
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Dish, Rate, Quantity, Amount, VATPer, VATAmount, STPer, STAmount, SCPer, SCAmount, DiscountPer, DiscountAmount, TotalAmount, Notes, Category, Rcost}
            If (Not (parentRestaurantPOS_BillingInfoEBRowByFK_RestaurantPOS_OrderedProductBillEB_RestaurantPOS_BillingInfoEB) Is Nothing) Then
                ' BillID takes the value in the parent row's first column. With no parent, BillID
                ' stays empty (DBNull), so the line is tied to no billing row.
                columnValuesArray(1) = parentRestaurantPOS_BillingInfoEBRowByFK_RestaurantPOS_OrderedProductBillEB_RestaurantPOS_BillingInfoEB(0)
            End If
            ' Setting ItemArray writes all columns in one step. A Decimal or String that cannot go
            ' into a column, or a Category longer than 200 characters, makes the set throw before
            ' the row is added.
            rowRestaurantPOS_OrderedProductBillEBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRestaurantPOS_OrderedProductBillEBRow)
            ' The row returned is already attached, so edits to it raise the Changing/Changed
            ' events.
            Return rowRestaurantPOS_OrderedProductBillEBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByOP_ID(ByVal OP_ID As Integer) As RestaurantPOS_OrderedProductBillEBRow
            ' Rows.Find searches on the primary key, which is OP_ID because of the constraint in
            ' InitClass. It returns Nothing when no row matches. Lines not yet saved carry
            ' negative IDs such as -1 and -2, so FindByOP_ID(-1) finds the first one added.
            Return CType(Me.Rows.Find(New Object() {OP_ID}),RestaurantPOS_OrderedProductBillEBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema into a fresh table made by CreateInstance, but the
            ' clone's column fields still point at nothing or at wrong objects.
            Dim cln As RestaurantPOS_OrderedProductBillEBDataTable = CType(MyBase.Clone,RestaurantPOS_OrderedProductBillEBDataTable)
            ' Without InitVars, the clone's AmountColumn and the other column properties would not
            ' return the clone's own columns, and typed code working on the clone would read or
            ' compare the wrong DataColumn objects.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and Copy call CreateInstance, so they yield this typed table and not a plain
            ' DataTable.
            Return New RestaurantPOS_OrderedProductBillEBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are found by name, so these names must match the ones given in InitClass. A
            ' name with no match would leave its field Nothing.
            Me.columnOP_ID = MyBase.Columns("OP_ID")
            Me.columnBillID = MyBase.Columns("BillID")
            Me.columnDish = MyBase.Columns("Dish")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnVATPer = MyBase.Columns("VATPer")
            Me.columnVATAmount = MyBase.Columns("VATAmount")
            Me.columnSTPer = MyBase.Columns("STPer")
            Me.columnSTAmount = MyBase.Columns("STAmount")
            Me.columnSCPer = MyBase.Columns("SCPer")
            Me.columnSCAmount = MyBase.Columns("SCAmount")
            Me.columnDiscountPer = MyBase.Columns("DiscountPer")
            Me.columnDiscountAmount = MyBase.Columns("DiscountAmount")
            Me.columnTotalAmount = MyBase.Columns("TotalAmount")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnRcost = MyBase.Columns("Rcost")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls sets each column's ordinal, and the array built
            ' in AddRestaurantPOS_OrderedProductBillEBRow depends on that ordinal.
            Me.columnOP_ID = New Global.System.Data.DataColumn("OP_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOP_ID)
            Me.columnBillID = New Global.System.Data.DataColumn("BillID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillID)
            Me.columnDish = New Global.System.Data.DataColumn("Dish", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDish)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnVATPer = New Global.System.Data.DataColumn("VATPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATPer)
            Me.columnVATAmount = New Global.System.Data.DataColumn("VATAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATAmount)
            Me.columnSTPer = New Global.System.Data.DataColumn("STPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTPer)
            Me.columnSTAmount = New Global.System.Data.DataColumn("STAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAmount)
            Me.columnSCPer = New Global.System.Data.DataColumn("SCPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCPer)
            Me.columnSCAmount = New Global.System.Data.DataColumn("SCAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCAmount)
            Me.columnDiscountPer = New Global.System.Data.DataColumn("DiscountPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountPer)
            Me.columnDiscountAmount = New Global.System.Data.DataColumn("DiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountAmount)
            Me.columnTotalAmount = New Global.System.Data.DataColumn("TotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmount)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnRcost = New Global.System.Data.DataColumn("Rcost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcost)
            ' The final True argument makes this unique constraint the table's primary key, which
            ' FindByOP_ID and Rows.Find need.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOP_ID}, true))
            Me.columnOP_ID.AutoIncrement = true
            ' With seed -1 and step -1, new rows get -1, -2, -3 and so on, negative numbers that
            ' stay apart from any positive keys already loaded into OP_ID.
            Me.columnOP_ID.AutoIncrementSeed = -1
            Me.columnOP_ID.AutoIncrementStep = -1
            Me.columnOP_ID.AllowDBNull = false
            ' ReadOnly means OP_ID cannot be assigned once the row is in the table, so the
            ' auto-numbered value, or a value loaded with the row, stays as it is.
            Me.columnOP_ID.ReadOnly = true
            Me.columnOP_ID.Unique = true
            ' 2147483647 is Int32.MaxValue, so Dish and Notes have in effect no length limit.
            ' Category is capped at 200 characters, and a longer value throws when set.
            Me.columnDish.MaxLength = 2147483647
            Me.columnNotes.MaxLength = 2147483647
            Me.columnCategory.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewRestaurantPOS_OrderedProductBillEBRow() As RestaurantPOS_OrderedProductBillEBRow
            ' The new row is detached and counts for nothing in the table until it is passed to
            ' AddRestaurantPOS_OrderedProductBillEBRow.
            Return CType(Me.NewRow,RestaurantPOS_OrderedProductBillEBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow calls this builder hook, and that is what makes every row of the table the
            ' typed row class that the casts in this table assume.
            Return New RestaurantPOS_OrderedProductBillEBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' GetRowType tells the base DataTable which row class this table makes, so it matches
            ' the rows from NewRowFromBuilder.
            Return GetType(RestaurantPOS_OrderedProductBillEBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged listeners hear the change before
            ' typed listeners do.
            MyBase.OnRowChanged(e)
            ' Checking the event's backing delegate skips building the typed event arguments when
            ' no handler is attached.
            If (Not (Me.RestaurantPOS_OrderedProductBillEBRowChangedEvent) Is Nothing) Then
                RaiseEvent RestaurantPOS_OrderedProductBillEBRowChanged(Me, New RestaurantPOS_OrderedProductBillEBRowChangeEvent(CType(e.Row,RestaurantPOS_OrderedProductBillEBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowChanging fires before the change is committed, so a typed handler that throws
            ' here stops the change as a plain handler would.
            MyBase.OnRowChanging(e)
            If (Not (Me.RestaurantPOS_OrderedProductBillEBRowChangingEvent) Is Nothing) Then
                RaiseEvent RestaurantPOS_OrderedProductBillEBRowChanging(Me, New RestaurantPOS_OrderedProductBillEBRowChangeEvent(CType(e.Row,RestaurantPOS_OrderedProductBillEBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowDeleted fires after the row is marked Deleted, so typed handlers can no longer
            ' read its current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.RestaurantPOS_OrderedProductBillEBRowDeletedEvent) Is Nothing) Then
                RaiseEvent RestaurantPOS_OrderedProductBillEBRowDeleted(Me, New RestaurantPOS_OrderedProductBillEBRowChangeEvent(CType(e.Row,RestaurantPOS_OrderedProductBillEBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowDeleting fires while the row's values can still be read, which makes it the place
            ' for typed handlers to inspect the line before it goes.
            MyBase.OnRowDeleting(e)
            If (Not (Me.RestaurantPOS_OrderedProductBillEBRowDeletingEvent) Is Nothing) Then
                RaiseEvent RestaurantPOS_OrderedProductBillEBRowDeleting(Me, New RestaurantPOS_OrderedProductBillEBRowChangeEvent(CType(e.Row,RestaurantPOS_OrderedProductBillEBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveRestaurantPOS_OrderedProductBillEBRow(ByVal row As RestaurantPOS_OrderedProductBillEBRow)
            ' Rows.Remove takes the row out of the table at once and does not leave it marked
            ' Deleted, so an adapter update will send no delete for it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The type holds a sequence of any-element wildcards plus two fixed attributes that
            ' name the dataset namespace and this table's type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is made only to read its Namespace and its serializable schema.
            Dim ds As RPOS_DBDataSet1 = New RPOS_DBDataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard takes zero or more elements from the XML Schema namespace. Lax
            ' processing validates them only where a matching declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard requires at least one element from the diffgram namespace, the
            ' form in which DataSet writes row data and changes.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RestaurantPOS_OrderedProductBillEBDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds schemas for the dataset's target namespace, each one is
            ' compared with the dataset schema before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once to s1, and every candidate is then
                    ' written to s2 for a byte-by-byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) clears s2 so that the memory stream can be reused for each
                        ' candidate schema without leftover bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are checked first, so the byte loop runs only for
                        ' candidates that could match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop advances while the bytes agree and stops at the end of s1
                            ' or just past the first mismatch. For 500-byte streams that differ at
                            ' byte 120, it stops with s1.Position at 121.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the stored schema is byte-for-byte
                            ' identical, so the type is returned and the dataset schema is not
                            ' added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return on a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no identical schema was found, or when the namespace was absent
            ' from the set. Adding the schema here lets the type's content be resolved against the
            ' dataset schema.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
