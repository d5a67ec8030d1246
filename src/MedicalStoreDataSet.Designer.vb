'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MedicalStoreDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MedicalStoreDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCashSale As CashSaleDataTable
    
    Private tableCategory As CategoryDataTable
    
    Private tableCompany As CompanyDataTable
    
    Private tableCreditSale As CreditSaleDataTable
    
    Private tableCustomer As CustomerDataTable
    
    Private tableDesignation As DesignationDataTable
    
    Private tableEmployee As EmployeeDataTable
    
    Private tableMedicine As MedicineDataTable
    
    Private tableOrderPass As OrderPassDataTable
    
    Private tableOrderPassDetail As OrderPassDetailDataTable
    
    Private tableOrderReceived As OrderReceivedDataTable
    
    Private tableReturn As ReturnDataTable
    
    Private tableStock As StockDataTable
    
    Private relationFK_CashSale_Employee As Global.System.Data.DataRelation
    
    Private relationFK_CashSale_Medicine As Global.System.Data.DataRelation
    
    Private relationFK_CreditSale_Customer As Global.System.Data.DataRelation
    
    Private relationFK_CreditSale_Employee As Global.System.Data.DataRelation
    
    Private relationFK_CreditSale_Medicine As Global.System.Data.DataRelation
    
    Private relationFK_Employee_Designation1 As Global.System.Data.DataRelation
    
    Private relationFK_OrderPassDetail_Company As Global.System.Data.DataRelation
    
    Private relationFK_OrderPassDetail_Medicine As Global.System.Data.DataRelation
    
    Private relationFK_OrderPassDetail_OrderPass1 As Global.System.Data.DataRelation
    
    Private relationFK_OrderReceived_OrderPassDetail As Global.System.Data.DataRelation
    
    Private relationFK_Return_Medicine As Global.System.Data.DataRelation
    
    Private relationFK_Stock_Medicine As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("CashSale")) Is Nothing) Then
                MyBase.Tables.Add(New CashSaleDataTable(ds.Tables("CashSale")))
            End If
            If (Not (ds.Tables("Category")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryDataTable(ds.Tables("Category")))
            End If
            If (Not (ds.Tables("Company")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables("Company")))
            End If
            If (Not (ds.Tables("CreditSale")) Is Nothing) Then
                MyBase.Tables.Add(New CreditSaleDataTable(ds.Tables("CreditSale")))
            End If
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("Designation")) Is Nothing) Then
                MyBase.Tables.Add(New DesignationDataTable(ds.Tables("Designation")))
            End If
            If (Not (ds.Tables("Employee")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeDataTable(ds.Tables("Employee")))
            End If
            If (Not (ds.Tables("Medicine")) Is Nothing) Then
                MyBase.Tables.Add(New MedicineDataTable(ds.Tables("Medicine")))
            End If
            If (Not (ds.Tables("OrderPass")) Is Nothing) Then
                MyBase.Tables.Add(New OrderPassDataTable(ds.Tables("OrderPass")))
            End If
            If (Not (ds.Tables("OrderPassDetail")) Is Nothing) Then
                MyBase.Tables.Add(New OrderPassDetailDataTable(ds.Tables("OrderPassDetail")))
            End If
            If (Not (ds.Tables("OrderReceived")) Is Nothing) Then
                MyBase.Tables.Add(New OrderReceivedDataTable(ds.Tables("OrderReceived")))
            End If
            If (Not (ds.Tables("Return")) Is Nothing) Then
                MyBase.Tables.Add(New ReturnDataTable(ds.Tables("Return")))
            End If
            If (Not (ds.Tables("Stock")) Is Nothing) Then
                MyBase.Tables.Add(New StockDataTable(ds.Tables("Stock")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CashSale() As CashSaleDataTable
        Get
            Return Me.tableCashSale
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Category() As CategoryDataTable
        Get
            Return Me.tableCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Company() As CompanyDataTable
        Get
            Return Me.tableCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CreditSale() As CreditSaleDataTable
        Get
            Return Me.tableCreditSale
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customer() As CustomerDataTable
        Get
            Return Me.tableCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Designation() As DesignationDataTable
        Get
            Return Me.tableDesignation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Employee() As EmployeeDataTable
        Get
            Return Me.tableEmployee
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Medicine() As MedicineDataTable
        Get
            Return Me.tableMedicine
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderPass() As OrderPassDataTable
        Get
            Return Me.tableOrderPass
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderPassDetail() As OrderPassDetailDataTable
        Get
            Return Me.tableOrderPassDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrderReceived() As OrderReceivedDataTable
        Get
            Return Me.tableOrderReceived
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Return() As ReturnDataTable
        Get
            Return Me.tableReturn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Stock() As StockDataTable
        Get
            Return Me.tableStock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MedicalStoreDataSet = CType(MyBase.Clone,MedicalStoreDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("CashSale")) Is Nothing) Then
                MyBase.Tables.Add(New CashSaleDataTable(ds.Tables("CashSale")))
            End If
            If (Not (ds.Tables("Category")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryDataTable(ds.Tables("Category")))
            End If
            If (Not (ds.Tables("Company")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables("Company")))
            End If
            If (Not (ds.Tables("CreditSale")) Is Nothing) Then
                MyBase.Tables.Add(New CreditSaleDataTable(ds.Tables("CreditSale")))
            End If
            If (Not (ds.Tables("Customer")) Is Nothing) Then
                MyBase.Tables.Add(New CustomerDataTable(ds.Tables("Customer")))
            End If
            If (Not (ds.Tables("Designation")) Is Nothing) Then
                MyBase.Tables.Add(New DesignationDataTable(ds.Tables("Designation")))
            End If
            If (Not (ds.Tables("Employee")) Is Nothing) Then
                MyBase.Tables.Add(New EmployeeDataTable(ds.Tables("Employee")))
            End If
            If (Not (ds.Tables("Medicine")) Is Nothing) Then
                MyBase.Tables.Add(New MedicineDataTable(ds.Tables("Medicine")))
            End If
            If (Not (ds.Tables("OrderPass")) Is Nothing) Then
                MyBase.Tables.Add(New OrderPassDataTable(ds.Tables("OrderPass")))
            End If
            If (Not (ds.Tables("OrderPassDetail")) Is Nothing) Then
                MyBase.Tables.Add(New OrderPassDetailDataTable(ds.Tables("OrderPassDetail")))
            End If
            If (Not (ds.Tables("OrderReceived")) Is Nothing) Then
                MyBase.Tables.Add(New OrderReceivedDataTable(ds.Tables("OrderReceived")))
            End If
            If (Not (ds.Tables("Return")) Is Nothing) Then
                MyBase.Tables.Add(New ReturnDataTable(ds.Tables("Return")))
            End If
            If (Not (ds.Tables("Stock")) Is Nothing) Then
                MyBase.Tables.Add(New StockDataTable(ds.Tables("Stock")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCashSale = CType(MyBase.Tables("CashSale"),CashSaleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCashSale) Is Nothing) Then
                Me.tableCashSale.InitVars
            End If
        End If
        Me.tableCategory = CType(MyBase.Tables("Category"),CategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategory) Is Nothing) Then
                Me.tableCategory.InitVars
            End If
        End If
        Me.tableCompany = CType(MyBase.Tables("Company"),CompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompany) Is Nothing) Then
                Me.tableCompany.InitVars
            End If
        End If
        Me.tableCreditSale = CType(MyBase.Tables("CreditSale"),CreditSaleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCreditSale) Is Nothing) Then
                Me.tableCreditSale.InitVars
            End If
        End If
        Me.tableCustomer = CType(MyBase.Tables("Customer"),CustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer) Is Nothing) Then
                Me.tableCustomer.InitVars
            End If
        End If
        Me.tableDesignation = CType(MyBase.Tables("Designation"),DesignationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDesignation) Is Nothing) Then
                Me.tableDesignation.InitVars
            End If
        End If
        Me.tableEmployee = CType(MyBase.Tables("Employee"),EmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployee) Is Nothing) Then
                Me.tableEmployee.InitVars
            End If
        End If
        Me.tableMedicine = CType(MyBase.Tables("Medicine"),MedicineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMedicine) Is Nothing) Then
                Me.tableMedicine.InitVars
            End If
        End If
        Me.tableOrderPass = CType(MyBase.Tables("OrderPass"),OrderPassDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderPass) Is Nothing) Then
                Me.tableOrderPass.InitVars
            End If
        End If
        Me.tableOrderPassDetail = CType(MyBase.Tables("OrderPassDetail"),OrderPassDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderPassDetail) Is Nothing) Then
                Me.tableOrderPassDetail.InitVars
            End If
        End If
        Me.tableOrderReceived = CType(MyBase.Tables("OrderReceived"),OrderReceivedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderReceived) Is Nothing) Then
                Me.tableOrderReceived.InitVars
            End If
        End If
        Me.tableReturn = CType(MyBase.Tables("Return"),ReturnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReturn) Is Nothing) Then
                Me.tableReturn.InitVars
            End If
        End If
        Me.tableStock = CType(MyBase.Tables("Stock"),StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStock) Is Nothing) Then
                Me.tableStock.InitVars
            End If
        End If
        Me.relationFK_CashSale_Employee = Me.Relations("FK_CashSale_Employee")
        Me.relationFK_CashSale_Medicine = Me.Relations("FK_CashSale_Medicine")
        Me.relationFK_CreditSale_Customer = Me.Relations("FK_CreditSale_Customer")
        Me.relationFK_CreditSale_Employee = Me.Relations("FK_CreditSale_Employee")
        Me.relationFK_CreditSale_Medicine = Me.Relations("FK_CreditSale_Medicine")
        Me.relationFK_Employee_Designation1 = Me.Relations("FK_Employee_Designation1")
        Me.relationFK_OrderPassDetail_Company = Me.Relations("FK_OrderPassDetail_Company")
        Me.relationFK_OrderPassDetail_Medicine = Me.Relations("FK_OrderPassDetail_Medicine")
        Me.relationFK_OrderPassDetail_OrderPass1 = Me.Relations("FK_OrderPassDetail_OrderPass1")
        Me.relationFK_OrderReceived_OrderPassDetail = Me.Relations("FK_OrderReceived_OrderPassDetail")
        Me.relationFK_Return_Medicine = Me.Relations("FK_Return_Medicine")
        Me.relationFK_Stock_Medicine = Me.Relations("FK_Stock_Medicine")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "MedicalStoreDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MedicalStoreDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCashSale = New CashSaleDataTable()
        MyBase.Tables.Add(Me.tableCashSale)
        Me.tableCategory = New CategoryDataTable()
        MyBase.Tables.Add(Me.tableCategory)
        Me.tableCompany = New CompanyDataTable()
        MyBase.Tables.Add(Me.tableCompany)
        Me.tableCreditSale = New CreditSaleDataTable()
        MyBase.Tables.Add(Me.tableCreditSale)
        Me.tableCustomer = New CustomerDataTable()
        MyBase.Tables.Add(Me.tableCustomer)
        Me.tableDesignation = New DesignationDataTable()
        MyBase.Tables.Add(Me.tableDesignation)
        Me.tableEmployee = New EmployeeDataTable()
        MyBase.Tables.Add(Me.tableEmployee)
        Me.tableMedicine = New MedicineDataTable()
        MyBase.Tables.Add(Me.tableMedicine)
        Me.tableOrderPass = New OrderPassDataTable()
        MyBase.Tables.Add(Me.tableOrderPass)
        Me.tableOrderPassDetail = New OrderPassDetailDataTable()
        MyBase.Tables.Add(Me.tableOrderPassDetail)
        Me.tableOrderReceived = New OrderReceivedDataTable()
        MyBase.Tables.Add(Me.tableOrderReceived)
        Me.tableReturn = New ReturnDataTable()
        MyBase.Tables.Add(Me.tableReturn)
        Me.tableStock = New StockDataTable()
        MyBase.Tables.Add(Me.tableStock)
        Me.relationFK_CashSale_Employee = New Global.System.Data.DataRelation("FK_CashSale_Employee", New Global.System.Data.DataColumn() {Me.tableEmployee.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCashSale.EmployeeIDColumn}, false)
        Me.Relations.Add(Me.relationFK_CashSale_Employee)
        Me.relationFK_CashSale_Medicine = New Global.System.Data.DataRelation("FK_CashSale_Medicine", New Global.System.Data.DataColumn() {Me.tableMedicine.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCashSale.MedicineIDColumn}, false)
        Me.Relations.Add(Me.relationFK_CashSale_Medicine)
        Me.relationFK_CreditSale_Customer = New Global.System.Data.DataRelation("FK_CreditSale_Customer", New Global.System.Data.DataColumn() {Me.tableCustomer.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCreditSale.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationFK_CreditSale_Customer)
        Me.relationFK_CreditSale_Employee = New Global.System.Data.DataRelation("FK_CreditSale_Employee", New Global.System.Data.DataColumn() {Me.tableEmployee.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCreditSale.EmployeeIDColumn}, false)
        Me.Relations.Add(Me.relationFK_CreditSale_Employee)
        Me.relationFK_CreditSale_Medicine = New Global.System.Data.DataRelation("FK_CreditSale_Medicine", New Global.System.Data.DataColumn() {Me.tableMedicine.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCreditSale.MedicineIDColumn}, false)
        Me.Relations.Add(Me.relationFK_CreditSale_Medicine)
        Me.relationFK_Employee_Designation1 = New Global.System.Data.DataRelation("FK_Employee_Designation1", New Global.System.Data.DataColumn() {Me.tableDesignation.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEmployee.DesignationIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Employee_Designation1)
        Me.relationFK_OrderPassDetail_Company = New Global.System.Data.DataRelation("FK_OrderPassDetail_Company", New Global.System.Data.DataColumn() {Me.tableCompany.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOrderPassDetail.CompanyIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OrderPassDetail_Company)
        Me.relationFK_OrderPassDetail_Medicine = New Global.System.Data.DataRelation("FK_OrderPassDetail_Medicine", New Global.System.Data.DataColumn() {Me.tableMedicine.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOrderPassDetail.MedicineIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OrderPassDetail_Medicine)
        Me.relationFK_OrderPassDetail_OrderPass1 = New Global.System.Data.DataRelation("FK_OrderPassDetail_OrderPass1", New Global.System.Data.DataColumn() {Me.tableOrderPass.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOrderPassDetail.OrderPassIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OrderPassDetail_OrderPass1)
        Me.relationFK_OrderReceived_OrderPassDetail = New Global.System.Data.DataRelation("FK_OrderReceived_OrderPassDetail", New Global.System.Data.DataColumn() {Me.tableOrderPassDetail.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOrderReceived.OrderPassDetailIDColumn}, false)
        Me.Relations.Add(Me.relationFK_OrderReceived_OrderPassDetail)
        Me.relationFK_Return_Medicine = New Global.System.Data.DataRelation("FK_Return_Medicine", New Global.System.Data.DataColumn() {Me.tableMedicine.IDColumn}, New Global.System.Data.DataColumn() {Me.tableReturn.MedicineIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Return_Medicine)
        Me.relationFK_Stock_Medicine = New Global.System.Data.DataRelation("FK_Stock_Medicine", New Global.System.Data.DataColumn() {Me.tableMedicine.IDColumn}, New Global.System.Data.DataColumn() {Me.tableStock.MedicineIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Stock_Medicine)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCashSale() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCategory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCreditSale() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDesignation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmployee() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMedicine() As Boolean
        Return false
    End Function
    
End Class
