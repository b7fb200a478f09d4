Option Strict Off
Option Explicit On

Partial Public Class dsOrder
    Inherits Global.System.Data.DataSet
    
    Private tableorder As orderDataTable
    
    Private tablerestaurant As restaurantDataTable
    
    Private tablecustomer As customerDataTable
    
    Private tabledeliveryaddress As deliveryaddressDataTable
    
    Private tablepaydetails As paydetailsDataTable
    
    Private tablepaymentmethod As paymentmethodDataTable
    
    Private tableproducts As productsDataTable
    
    Private tableproduct As productDataTable
    
    Private tablesidedishes As sidedishesDataTable
    
    Private tablesidedishid As sidedishidDataTable
    
    Private tablediscounts As discountsDataTable
    
    Private tablediscount As discountDataTable
    
    Private tableamounts As amountsDataTable
    
    Private relationorder_restaurant As Global.System.Data.DataRelation
    
    Private relationorder_customer As Global.System.Data.DataRelation
    
    Private relationorder_deliveryaddress As Global.System.Data.DataRelation
    
    Private relationorder_paydetails As Global.System.Data.DataRelation
    
    Private relationpaydetails_paymentmethod As Global.System.Data.DataRelation
    
    Private relationorder_products As Global.System.Data.DataRelation
    
    Private relationproducts_product As Global.System.Data.DataRelation
    
    Private relationproduct_sidedishes As Global.System.Data.DataRelation
    
    Private relationsidedishes_sidedishid As Global.System.Data.DataRelation
    
    Private relationorder_discounts As Global.System.Data.DataRelation
    
    Private relationdiscounts_discount As Global.System.Data.DataRelation
    
    Private relationorder_amounts As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsOrder"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsOrder.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableorder = New orderDataTable()
        MyBase.Tables.Add(Me.tableorder)
        Me.tablerestaurant = New restaurantDataTable()
        MyBase.Tables.Add(Me.tablerestaurant)
        Me.tablecustomer = New customerDataTable()
        MyBase.Tables.Add(Me.tablecustomer)
        Me.tabledeliveryaddress = New deliveryaddressDataTable()
        MyBase.Tables.Add(Me.tabledeliveryaddress)
        Me.tablepaydetails = New paydetailsDataTable()
        MyBase.Tables.Add(Me.tablepaydetails)
        Me.tablepaymentmethod = New paymentmethodDataTable()
        MyBase.Tables.Add(Me.tablepaymentmethod)
        Me.tableproducts = New productsDataTable()
        MyBase.Tables.Add(Me.tableproducts)
        Me.tableproduct = New productDataTable()
        MyBase.Tables.Add(Me.tableproduct)
        Me.tablesidedishes = New sidedishesDataTable()
        MyBase.Tables.Add(Me.tablesidedishes)
        Me.tablesidedishid = New sidedishidDataTable()
        MyBase.Tables.Add(Me.tablesidedishid)
        Me.tablediscounts = New discountsDataTable()
        MyBase.Tables.Add(Me.tablediscounts)
        Me.tablediscount = New discountDataTable()
        MyBase.Tables.Add(Me.tablediscount)
        Me.tableamounts = New amountsDataTable()
        MyBase.Tables.Add(Me.tableamounts)
        Dim fkc As Global.System.Data.ForeignKeyConstraint

        fkc = New Global.System.Data.ForeignKeyConstraint("order_restaurant", New Global.System.Data.DataColumn() {Me.tableorder.order_IdColumn}, New Global.System.Data.DataColumn() {Me.tablerestaurant.order_IdColumn})
        Me.tablerestaurant.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("order_customer", New Global.System.Data.DataColumn() {Me.tableorder.order_IdColumn}, New Global.System.Data.DataColumn() {Me.tablecustomer.order_IdColumn})
        Me.tablecustomer.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("order_deliveryaddress", New Global.System.Data.DataColumn() {Me.tableorder.order_IdColumn}, New Global.System.Data.DataColumn() {Me.tabledeliveryaddress.order_IdColumn})
        Me.tabledeliveryaddress.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("order_paydetails", New Global.System.Data.DataColumn() {Me.tableorder.order_IdColumn}, New Global.System.Data.DataColumn() {Me.tablepaydetails.order_IdColumn})
        Me.tablepaydetails.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("paydetails_paymentmethod", New Global.System.Data.DataColumn() {Me.tablepaydetails.paydetails_IdColumn}, New Global.System.Data.DataColumn() {Me.tablepaymentmethod.paydetails_IdColumn})
        Me.tablepaymentmethod.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("order_products", New Global.System.Data.DataColumn() {Me.tableorder.order_IdColumn}, New Global.System.Data.DataColumn() {Me.tableproducts.order_IdColumn})
        Me.tableproducts.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("products_product", New Global.System.Data.DataColumn() {Me.tableproducts.products_IdColumn}, New Global.System.Data.DataColumn() {Me.tableproduct.products_IdColumn})
        Me.tableproduct.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("product_sidedishes", New Global.System.Data.DataColumn() {Me.tableproduct.product_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesidedishes.product_IdColumn})
        Me.tablesidedishes.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("sidedishes_sidedishid", New Global.System.Data.DataColumn() {Me.tablesidedishes.sidedishes_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesidedishid.sidedishes_IdColumn})
        Me.tablesidedishid.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("order_discounts", New Global.System.Data.DataColumn() {Me.tableorder.order_IdColumn}, New Global.System.Data.DataColumn() {Me.tablediscounts.order_IdColumn})
        Me.tablediscounts.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("discounts_discount", New Global.System.Data.DataColumn() {Me.tablediscounts.discounts_IdColumn}, New Global.System.Data.DataColumn() {Me.tablediscount.discounts_IdColumn})
        Me.tablediscount.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("order_amounts", New Global.System.Data.DataColumn() {Me.tableorder.order_IdColumn}, New Global.System.Data.DataColumn() {Me.tableamounts.order_IdColumn})
        Me.tableamounts.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationorder_restaurant = New Global.System.Data.DataRelation("order_restaurant", New Global.System.Data.DataColumn() {Me.tableorder.order_IdColumn}, New Global.System.Data.DataColumn() {Me.tablerestaurant.order_IdColumn}, false)
        Me.Relations.Add(Me.relationorder_restaurant)
        Me.relationorder_customer = New Global.System.Data.DataRelation("order_customer", New Global.System.Data.DataColumn() {Me.tableorder.order_IdColumn}, New Global.System.Data.DataColumn() {Me.tablecustomer.order_IdColumn}, false)
        Me.Relations.Add(Me.relationorder_customer)
        Me.relationorder_deliveryaddress = New Global.System.Data.DataRelation("order_deliveryaddress", New Global.System.Data.DataColumn() {Me.tableorder.order_IdColumn}, New Global.System.Data.DataColumn() {Me.tabledeliveryaddress.order_IdColumn}, false)
        Me.Relations.Add(Me.relationorder_deliveryaddress)
        Me.relationorder_paydetails = New Global.System.Data.DataRelation("order_paydetails", New Global.System.Data.DataColumn() {Me.tableorder.order_IdColumn}, New Global.System.Data.DataColumn() {Me.tablepaydetails.order_IdColumn}, false)
        Me.Relations.Add(Me.relationorder_paydetails)
        Me.relationpaydetails_paymentmethod = New Global.System.Data.DataRelation("paydetails_paymentmethod", New Global.System.Data.DataColumn() {Me.tablepaydetails.paydetails_IdColumn}, New Global.System.Data.DataColumn() {Me.tablepaymentmethod.paydetails_IdColumn}, false)
        Me.Relations.Add(Me.relationpaydetails_paymentmethod)
        Me.relationorder_products = New Global.System.Data.DataRelation("order_products", New Global.System.Data.DataColumn() {Me.tableorder.order_IdColumn}, New Global.System.Data.DataColumn() {Me.tableproducts.order_IdColumn}, false)
        Me.Relations.Add(Me.relationorder_products)
        Me.relationproducts_product = New Global.System.Data.DataRelation("products_product", New Global.System.Data.DataColumn() {Me.tableproducts.products_IdColumn}, New Global.System.Data.DataColumn() {Me.tableproduct.products_IdColumn}, false)
        Me.Relations.Add(Me.relationproducts_product)
        Me.relationproduct_sidedishes = New Global.System.Data.DataRelation("product_sidedishes", New Global.System.Data.DataColumn() {Me.tableproduct.product_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesidedishes.product_IdColumn}, false)
        Me.Relations.Add(Me.relationproduct_sidedishes)
        Me.relationsidedishes_sidedishid = New Global.System.Data.DataRelation("sidedishes_sidedishid", New Global.System.Data.DataColumn() {Me.tablesidedishes.sidedishes_IdColumn}, New Global.System.Data.DataColumn() {Me.tablesidedishid.sidedishes_IdColumn}, false)
        Me.Relations.Add(Me.relationsidedishes_sidedishid)
        Me.relationorder_discounts = New Global.System.Data.DataRelation("order_discounts", New Global.System.Data.DataColumn() {Me.tableorder.order_IdColumn}, New Global.System.Data.DataColumn() {Me.tablediscounts.order_IdColumn}, false)
        Me.Relations.Add(Me.relationorder_discounts)
        Me.relationdiscounts_discount = New Global.System.Data.DataRelation("discounts_discount", New Global.System.Data.DataColumn() {Me.tablediscounts.discounts_IdColumn}, New Global.System.Data.DataColumn() {Me.tablediscount.discounts_IdColumn}, false)
        Me.Relations.Add(Me.relationdiscounts_discount)
        Me.relationorder_amounts = New Global.System.Data.DataRelation("order_amounts", New Global.System.Data.DataColumn() {Me.tableorder.order_IdColumn}, New Global.System.Data.DataColumn() {Me.tableamounts.order_IdColumn}, false)
        Me.Relations.Add(Me.relationorder_amounts)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeorder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializerestaurant() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializecustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializedeliveryaddress() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepaydetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepaymentmethod() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeproducts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeproduct() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesidedishes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesidedishid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializediscounts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializediscount() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeamounts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsOrder = New dsOrder()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class orderDataTable
        Inherits Global.System.Data.TypedTableBase(Of orderRow)
        
        Private columnorderdate As Global.System.Data.DataColumn
        
        Private columndelivery As Global.System.Data.DataColumn
        
        Private columndeliverytime As Global.System.Data.DataColumn
        
        Private columncustomerremarks As Global.System.Data.DataColumn
        
        Private columnorder_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "order"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property orderdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorderdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property deliveryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelivery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property deliverytimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeliverytime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property customerremarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomerremarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property order_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorder_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As orderRow
            Get
                Return CType(Me.Rows(index),orderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event orderRowChanging As orderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event orderRowChanged As orderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event orderRowDeleting As orderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event orderRowDeleted As orderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddorderRow(ByVal row As orderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddorderRow(ByVal orderdate As String, ByVal delivery As Boolean, ByVal deliverytime As String, ByVal customerremarks As String) As orderRow
            Dim roworderRow As orderRow = CType(Me.NewRow,orderRow)
            Dim columnValuesArray() As Object = New Object() {orderdate, delivery, deliverytime, customerremarks, Nothing}
            roworderRow.ItemArray = columnValuesArray
            Me.Rows.Add(roworderRow)
            Return roworderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByorder_Id(ByVal order_Id As Integer) As orderRow
            Return CType(Me.Rows.Find(New Object() {order_Id}),orderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As orderDataTable = CType(MyBase.Clone,orderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New orderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnorderdate = MyBase.Columns("orderdate")
            Me.columndelivery = MyBase.Columns("delivery")
            Me.columndeliverytime = MyBase.Columns("deliverytime")
            Me.columncustomerremarks = MyBase.Columns("customerremarks")
            Me.columnorder_Id = MyBase.Columns("order_Id")
        End Sub
        
    End Class
    
End Class
