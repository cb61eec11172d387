Option Strict Off
Option Explicit On

Partial Public Class RPOS_DBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RestaurantPOS_BillingInfoEBDataTable
        Inherits Global.System.Data.TypedTableBase(Of RestaurantPOS_BillingInfoEBRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RestaurantPOS_BillingInfoEBRowChanging As RestaurantPOS_BillingInfoEBRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RestaurantPOS_BillingInfoEBRowChanged As RestaurantPOS_BillingInfoEBRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RestaurantPOS_BillingInfoEBRowDeleting As RestaurantPOS_BillingInfoEBRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event RestaurantPOS_BillingInfoEBRowDeleted As RestaurantPOS_BillingInfoEBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddRestaurantPOS_BillingInfoEBRow(ByVal row As RestaurantPOS_BillingInfoEBRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRestaurantPOS_BillingInfoEBRow( _
                    ByVal Id As Integer,  _
                    ByVal BillNo As String,  _
                    ByVal ODN As String,  _
                    ByVal BillDate As Date,  _
                    ByVal EBDiscountPer As Decimal,  _
                    ByVal EBDiscountAmt As Decimal,  _
                    ByVal GrandTotal As Decimal,  _
                    ByVal Cash As Decimal,  _
                    ByVal Change As Decimal,  _
                    ByVal parentRegistrationRowByFK_RestaurantPOS_BillingInfoEB_Registration As RegistrationRow,  _
                    ByVal PaymentMode As String,  _
                    ByVal BillNote As String,  _
                    ByVal ExchangeRate As Decimal,  _
                    ByVal CurrencyCode As String,  _
                    ByVal EB_Status As String,  _
                    ByVal Member_ID As String,  _
                    ByVal CustomerName As String,  _
                    ByVal EB_PhoneNo As String,  _
                    ByVal GiftCardID As String,  _
                    ByVal GiftCardAmount As Decimal,  _
                    ByVal LP As Integer,  _
                    ByVal LA As Decimal,  _
                    ByVal TaxType As String,  _
                    ByVal TillID As String) As RestaurantPOS_BillingInfoEBRow
            Dim rowRestaurantPOS_BillingInfoEBRow As RestaurantPOS_BillingInfoEBRow = CType(Me.NewRow,RestaurantPOS_BillingInfoEBRow)
            Dim columnValuesArray() As Object = New Object() {Id, BillNo, ODN, BillDate, EBDiscountPer, EBDiscountAmt, GrandTotal, Cash, Change, Nothing, PaymentMode, BillNote, ExchangeRate, CurrencyCode, EB_Status, Member_ID, CustomerName, EB_PhoneNo, GiftCardID, GiftCardAmount, LP, LA, TaxType, TillID}
            If (Not (parentRegistrationRowByFK_RestaurantPOS_BillingInfoEB_Registration) Is Nothing) Then
                columnValuesArray(9) = parentRegistrationRowByFK_RestaurantPOS_BillingInfoEB_Registration(0)
            End If
            rowRestaurantPOS_BillingInfoEBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRestaurantPOS_BillingInfoEBRow)
            Return rowRestaurantPOS_BillingInfoEBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As RestaurantPOS_BillingInfoEBRow
            Return CType(Me.Rows.Find(New Object() {Id}),RestaurantPOS_BillingInfoEBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RestaurantPOS_BillingInfoEBDataTable = CType(MyBase.Clone,RestaurantPOS_BillingInfoEBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RestaurantPOS_BillingInfoEBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnBillNo = MyBase.Columns("BillNo")
            Me.columnODN = MyBase.Columns("ODN")
            Me.columnBillDate = MyBase.Columns("BillDate")
            Me.columnEBDiscountPer = MyBase.Columns("EBDiscountPer")
            Me.columnEBDiscountAmt = MyBase.Columns("EBDiscountAmt")
            Me.columnGrandTotal = MyBase.Columns("GrandTotal")
            Me.columnCash = MyBase.Columns("Cash")
            Me.columnChange = MyBase.Columns("Change")
            Me.columnOperator = MyBase.Columns("Operator")
            Me.columnPaymentMode = MyBase.Columns("PaymentMode")
            Me.columnBillNote = MyBase.Columns("BillNote")
            Me.columnExchangeRate = MyBase.Columns("ExchangeRate")
            Me.columnCurrencyCode = MyBase.Columns("CurrencyCode")
            Me.columnEB_Status = MyBase.Columns("EB_Status")
            Me.columnMember_ID = MyBase.Columns("Member_ID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnEB_PhoneNo = MyBase.Columns("EB_PhoneNo")
            Me.columnGiftCardID = MyBase.Columns("GiftCardID")
            Me.columnGiftCardAmount = MyBase.Columns("GiftCardAmount")
            Me.columnLP = MyBase.Columns("LP")
            Me.columnLA = MyBase.Columns("LA")
            Me.columnTaxType = MyBase.Columns("TaxType")
            Me.columnTillID = MyBase.Columns("TillID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnBillNo = New Global.System.Data.DataColumn("BillNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillNo)
            Me.columnODN = New Global.System.Data.DataColumn("ODN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnODN)
            Me.columnBillDate = New Global.System.Data.DataColumn("BillDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillDate)
            Me.columnEBDiscountPer = New Global.System.Data.DataColumn("EBDiscountPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEBDiscountPer)
            Me.columnEBDiscountAmt = New Global.System.Data.DataColumn("EBDiscountAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEBDiscountAmt)
            Me.columnGrandTotal = New Global.System.Data.DataColumn("GrandTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrandTotal)
            Me.columnCash = New Global.System.Data.DataColumn("Cash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash)
            Me.columnChange = New Global.System.Data.DataColumn("Change", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChange)
            Me.columnOperator = New Global.System.Data.DataColumn("Operator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnOperator.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "OperatorColumn")
            Me.columnOperator.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnOperator")
            Me.columnOperator.ExtendedProperties.Add("Generator_UserColumnName", "Operator")
            MyBase.Columns.Add(Me.columnOperator)
            Me.columnPaymentMode = New Global.System.Data.DataColumn("PaymentMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentMode)
            Me.columnBillNote = New Global.System.Data.DataColumn("BillNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillNote)
            Me.columnExchangeRate = New Global.System.Data.DataColumn("ExchangeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchangeRate)
            Me.columnCurrencyCode = New Global.System.Data.DataColumn("CurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyCode)
            Me.columnEB_Status = New Global.System.Data.DataColumn("EB_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEB_Status)
            Me.columnMember_ID = New Global.System.Data.DataColumn("Member_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMember_ID)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnEB_PhoneNo = New Global.System.Data.DataColumn("EB_PhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEB_PhoneNo)
            Me.columnGiftCardID = New Global.System.Data.DataColumn("GiftCardID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiftCardID)
            Me.columnGiftCardAmount = New Global.System.Data.DataColumn("GiftCardAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiftCardAmount)
            Me.columnLP = New Global.System.Data.DataColumn("LP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLP)
            Me.columnLA = New Global.System.Data.DataColumn("LA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLA)
            Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxType)
            Me.columnTillID = New Global.System.Data.DataColumn("TillID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTillID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnBillNo.AllowDBNull = false
            Me.columnBillNo.MaxLength = 15
            Me.columnODN.MaxLength = 30
            Me.columnOperator.MaxLength = 100
            Me.columnPaymentMode.MaxLength = 50
            Me.columnBillNote.MaxLength = 2147483647
            Me.columnExchangeRate.AllowDBNull = false
            Me.columnCurrencyCode.MaxLength = 10
            Me.columnEB_Status.MaxLength = 20
            Me.columnMember_ID.MaxLength = 10
            Me.columnCustomerName.MaxLength = 150
            Me.columnEB_PhoneNo.MaxLength = 50
            Me.columnGiftCardID.MaxLength = 20
            Me.columnTaxType.MaxLength = 20
            Me.columnTillID.MaxLength = 250
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewRestaurantPOS_BillingInfoEBRow() As RestaurantPOS_BillingInfoEBRow
            Return CType(Me.NewRow,RestaurantPOS_BillingInfoEBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RestaurantPOS_BillingInfoEBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RestaurantPOS_BillingInfoEBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RestaurantPOS_BillingInfoEBRowChangedEvent) Is Nothing) Then
                RaiseEvent RestaurantPOS_BillingInfoEBRowChanged(Me, New RestaurantPOS_BillingInfoEBRowChangeEvent(CType(e.Row,RestaurantPOS_BillingInfoEBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RestaurantPOS_BillingInfoEBRowChangingEvent) Is Nothing) Then
                RaiseEvent RestaurantPOS_BillingInfoEBRowChanging(Me, New RestaurantPOS_BillingInfoEBRowChangeEvent(CType(e.Row,RestaurantPOS_BillingInfoEBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RestaurantPOS_BillingInfoEBRowDeletedEvent) Is Nothing) Then
                RaiseEvent RestaurantPOS_BillingInfoEBRowDeleted(Me, New RestaurantPOS_BillingInfoEBRowChangeEvent(CType(e.Row,RestaurantPOS_BillingInfoEBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RestaurantPOS_BillingInfoEBRowDeletingEvent) Is Nothing) Then
                RaiseEvent RestaurantPOS_BillingInfoEBRowDeleting(Me, New RestaurantPOS_BillingInfoEBRowChangeEvent(CType(e.Row,RestaurantPOS_BillingInfoEBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveRestaurantPOS_BillingInfoEBRow(ByVal row As RestaurantPOS_BillingInfoEBRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RPOS_DBDataSet1 = New RPOS_DBDataSet1()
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
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RestaurantPOS_BillingInfoEBDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RestaurantPOS_BillingInfoHDDataTable
        Inherits Global.System.Data.TypedTableBase(Of RestaurantPOS_BillingInfoHDRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnBillNo As Global.System.Data.DataColumn
        
        Private columnODN As Global.System.Data.DataColumn
        
        Private columnBillDate As Global.System.Data.DataColumn
        
        Private columnOperator As Global.System.Data.DataColumn
        
        Private columnSubTotal As Global.System.Data.DataColumn
        
        Private columnHDDiscountPer As Global.System.Data.DataColumn
        
        Private columnHDDiscountAmt As Global.System.Data.DataColumn
        
        Private columnHomeDeliveryCharges As Global.System.Data.DataColumn
        
        Private columnGrandTotal As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnContactNo As Global.System.Data.DataColumn
        
        Private columnEmployee_ID As Global.System.Data.DataColumn
        
        Private columnPaymentMode As Global.System.Data.DataColumn
        
        Private columnBillNote As Global.System.Data.DataColumn
        
        Private columnMember_ID As Global.System.Data.DataColumn
        
        Private columnHD_Status As Global.System.Data.DataColumn
        
        Private columnGiftCardID As Global.System.Data.DataColumn
        
        Private columnGiftCardAmount As Global.System.Data.DataColumn
        
        Private columnLP As Global.System.Data.DataColumn
        
        Private columnLA As Global.System.Data.DataColumn
        
        Private columnTaxType As Global.System.Data.DataColumn
        
        Private columnTillID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RestaurantPOS_BillingInfoHD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
