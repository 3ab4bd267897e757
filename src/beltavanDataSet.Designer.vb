'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("beltavanDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class beltavanDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableaccesibility As accesibilityDataTable
    
    Private tableaccountgroup As accountgroupDataTable
    
    Private tablealteration As alterationDataTable
    
    Private tablebarcodesetting As barcodesettingDataTable
    
    Private tablecloudsetting As cloudsettingDataTable
    
    Private tablecompany As companyDataTable
    
    Private tablecreditpayment As creditpaymentDataTable
    
    Private tablecreditreceipt As creditreceiptDataTable
    
    Private tablecurrency As currencyDataTable
    
    Private tablecustomer As customerDataTable
    
    Private tabledamage As damageDataTable
    
    Private tabledelivery As deliveryDataTable
    
    Private tableemailsetting As emailsettingDataTable
    
    Private tableemployee As employeeDataTable
    
    Private tableentry As entryDataTable
    
    Private tableexpense As expenseDataTable
    
    Private tableexpensehead As expenseheadDataTable
    
    Private tablegenerateid As generateidDataTable
    
    Private tablehsn As hsnDataTable
    
    Private tableitem As itemDataTable
    
    Private tableitemgroup As itemgroupDataTable
    
    Private tableledger As ledgerDataTable
    
    Private tablelogin As loginDataTable
    
    Private tableoffer As offerDataTable
    
    Private tablepointstrans As pointstransDataTable
    
    Private tableprintsetting As printsettingDataTable
    
    Private tablepurchaseinvoice As purchaseinvoiceDataTable
    
    Private tablepurchaseorder As purchaseorderDataTable
    
    Private tablepurchasereturn As purchasereturnDataTable
    
    Private tablepurchasetax As purchasetaxDataTable
    
    Private tablerewardzpoint As rewardzpointDataTable
    
    Private tablesalescomm As salescommDataTable
    
    Private tablesalesinvoice As salesinvoiceDataTable
    
    Private tablesalesreturn As salesreturnDataTable
    
    Private tablesaletax As saletaxDataTable
    
    Private tablesetting As settingDataTable
    
    Private tablesmsconfig As smsconfigDataTable
    
    Private tablestockinhand As stockinhandDataTable
    
    Private tablevendor As vendorDataTable
    
    Private tableCCompanyWise As CCompanyWiseDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("accesibility")) Is Nothing) Then
                MyBase.Tables.Add(New accesibilityDataTable(ds.Tables("accesibility")))
            End If
            If (Not (ds.Tables("accountgroup")) Is Nothing) Then
                MyBase.Tables.Add(New accountgroupDataTable(ds.Tables("accountgroup")))
            End If
            If (Not (ds.Tables("alteration")) Is Nothing) Then
                MyBase.Tables.Add(New alterationDataTable(ds.Tables("alteration")))
            End If
            If (Not (ds.Tables("barcodesetting")) Is Nothing) Then
                MyBase.Tables.Add(New barcodesettingDataTable(ds.Tables("barcodesetting")))
            End If
            If (Not (ds.Tables("cloudsetting")) Is Nothing) Then
                MyBase.Tables.Add(New cloudsettingDataTable(ds.Tables("cloudsetting")))
            End If
            If (Not (ds.Tables("company")) Is Nothing) Then
                MyBase.Tables.Add(New companyDataTable(ds.Tables("company")))
            End If
            If (Not (ds.Tables("creditpayment")) Is Nothing) Then
                MyBase.Tables.Add(New creditpaymentDataTable(ds.Tables("creditpayment")))
            End If
            If (Not (ds.Tables("creditreceipt")) Is Nothing) Then
                MyBase.Tables.Add(New creditreceiptDataTable(ds.Tables("creditreceipt")))
            End If
            If (Not (ds.Tables("currency")) Is Nothing) Then
                MyBase.Tables.Add(New currencyDataTable(ds.Tables("currency")))
            End If
            If (Not (ds.Tables("customer")) Is Nothing) Then
                MyBase.Tables.Add(New customerDataTable(ds.Tables("customer")))
            End If
            If (Not (ds.Tables("damage")) Is Nothing) Then
                MyBase.Tables.Add(New damageDataTable(ds.Tables("damage")))
            End If
            If (Not (ds.Tables("delivery")) Is Nothing) Then
                MyBase.Tables.Add(New deliveryDataTable(ds.Tables("delivery")))
            End If
            If (Not (ds.Tables("emailsetting")) Is Nothing) Then
                MyBase.Tables.Add(New emailsettingDataTable(ds.Tables("emailsetting")))
            End If
            If (Not (ds.Tables("employee")) Is Nothing) Then
                MyBase.Tables.Add(New employeeDataTable(ds.Tables("employee")))
            End If
            If (Not (ds.Tables("entry")) Is Nothing) Then
                MyBase.Tables.Add(New entryDataTable(ds.Tables("entry")))
            End If
            If (Not (ds.Tables("expense")) Is Nothing) Then
                MyBase.Tables.Add(New expenseDataTable(ds.Tables("expense")))
            End If
            If (Not (ds.Tables("expensehead")) Is Nothing) Then
                MyBase.Tables.Add(New expenseheadDataTable(ds.Tables("expensehead")))
            End If
            If (Not (ds.Tables("generateid")) Is Nothing) Then
                MyBase.Tables.Add(New generateidDataTable(ds.Tables("generateid")))
            End If
            If (Not (ds.Tables("hsn")) Is Nothing) Then
                MyBase.Tables.Add(New hsnDataTable(ds.Tables("hsn")))
            End If
            If (Not (ds.Tables("item")) Is Nothing) Then
                MyBase.Tables.Add(New itemDataTable(ds.Tables("item")))
            End If
            If (Not (ds.Tables("itemgroup")) Is Nothing) Then
                MyBase.Tables.Add(New itemgroupDataTable(ds.Tables("itemgroup")))
            End If
            If (Not (ds.Tables("ledger")) Is Nothing) Then
                MyBase.Tables.Add(New ledgerDataTable(ds.Tables("ledger")))
            End If
            If (Not (ds.Tables("login")) Is Nothing) Then
                MyBase.Tables.Add(New loginDataTable(ds.Tables("login")))
            End If
            If (Not (ds.Tables("offer")) Is Nothing) Then
                MyBase.Tables.Add(New offerDataTable(ds.Tables("offer")))
            End If
            If (Not (ds.Tables("pointstrans")) Is Nothing) Then
                MyBase.Tables.Add(New pointstransDataTable(ds.Tables("pointstrans")))
            End If
            If (Not (ds.Tables("printsetting")) Is Nothing) Then
                MyBase.Tables.Add(New printsettingDataTable(ds.Tables("printsetting")))
            End If
            If (Not (ds.Tables("purchaseinvoice")) Is Nothing) Then
                MyBase.Tables.Add(New purchaseinvoiceDataTable(ds.Tables("purchaseinvoice")))
            End If
            If (Not (ds.Tables("purchaseorder")) Is Nothing) Then
                MyBase.Tables.Add(New purchaseorderDataTable(ds.Tables("purchaseorder")))
            End If
            If (Not (ds.Tables("purchasereturn")) Is Nothing) Then
                MyBase.Tables.Add(New purchasereturnDataTable(ds.Tables("purchasereturn")))
            End If
            If (Not (ds.Tables("purchasetax")) Is Nothing) Then
                MyBase.Tables.Add(New purchasetaxDataTable(ds.Tables("purchasetax")))
            End If
            If (Not (ds.Tables("rewardzpoint")) Is Nothing) Then
                MyBase.Tables.Add(New rewardzpointDataTable(ds.Tables("rewardzpoint")))
            End If
            If (Not (ds.Tables("salescomm")) Is Nothing) Then
                MyBase.Tables.Add(New salescommDataTable(ds.Tables("salescomm")))
            End If
            If (Not (ds.Tables("salesinvoice")) Is Nothing) Then
                MyBase.Tables.Add(New salesinvoiceDataTable(ds.Tables("salesinvoice")))
            End If
            If (Not (ds.Tables("salesreturn")) Is Nothing) Then
                MyBase.Tables.Add(New salesreturnDataTable(ds.Tables("salesreturn")))
            End If
            If (Not (ds.Tables("saletax")) Is Nothing) Then
                MyBase.Tables.Add(New saletaxDataTable(ds.Tables("saletax")))
            End If
            If (Not (ds.Tables("setting")) Is Nothing) Then
                MyBase.Tables.Add(New settingDataTable(ds.Tables("setting")))
            End If
            If (Not (ds.Tables("smsconfig")) Is Nothing) Then
                MyBase.Tables.Add(New smsconfigDataTable(ds.Tables("smsconfig")))
            End If
            If (Not (ds.Tables("stockinhand")) Is Nothing) Then
                MyBase.Tables.Add(New stockinhandDataTable(ds.Tables("stockinhand")))
            End If
            If (Not (ds.Tables("vendor")) Is Nothing) Then
                MyBase.Tables.Add(New vendorDataTable(ds.Tables("vendor")))
            End If
            If (Not (ds.Tables("CCompanyWise")) Is Nothing) Then
                MyBase.Tables.Add(New CCompanyWiseDataTable(ds.Tables("CCompanyWise")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property accesibility() As accesibilityDataTable
        Get
            Return Me.tableaccesibility
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property accountgroup() As accountgroupDataTable
        Get
            Return Me.tableaccountgroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property alteration() As alterationDataTable
        Get
            Return Me.tablealteration
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property barcodesetting() As barcodesettingDataTable
        Get
            Return Me.tablebarcodesetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cloudsetting() As cloudsettingDataTable
        Get
            Return Me.tablecloudsetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property company() As companyDataTable
        Get
            Return Me.tablecompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property creditpayment() As creditpaymentDataTable
        Get
            Return Me.tablecreditpayment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property creditreceipt() As creditreceiptDataTable
        Get
            Return Me.tablecreditreceipt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property currency() As currencyDataTable
        Get
            Return Me.tablecurrency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property customer() As customerDataTable
        Get
            Return Me.tablecustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property damage() As damageDataTable
        Get
            Return Me.tabledamage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property delivery() As deliveryDataTable
        Get
            Return Me.tabledelivery
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property emailsetting() As emailsettingDataTable
        Get
            Return Me.tableemailsetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property employee() As employeeDataTable
        Get
            Return Me.tableemployee
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property entry() As entryDataTable
        Get
            Return Me.tableentry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property expense() As expenseDataTable
        Get
            Return Me.tableexpense
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property expensehead() As expenseheadDataTable
        Get
            Return Me.tableexpensehead
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property generateid() As generateidDataTable
        Get
            Return Me.tablegenerateid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property hsn() As hsnDataTable
        Get
            Return Me.tablehsn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property item() As itemDataTable
        Get
            Return Me.tableitem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property itemgroup() As itemgroupDataTable
        Get
            Return Me.tableitemgroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ledger() As ledgerDataTable
        Get
            Return Me.tableledger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property login() As loginDataTable
        Get
            Return Me.tablelogin
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property offer() As offerDataTable
        Get
            Return Me.tableoffer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pointstrans() As pointstransDataTable
        Get
            Return Me.tablepointstrans
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property printsetting() As printsettingDataTable
        Get
            Return Me.tableprintsetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property purchaseinvoice() As purchaseinvoiceDataTable
        Get
            Return Me.tablepurchaseinvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property purchaseorder() As purchaseorderDataTable
        Get
            Return Me.tablepurchaseorder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property purchasereturn() As purchasereturnDataTable
        Get
            Return Me.tablepurchasereturn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property purchasetax() As purchasetaxDataTable
        Get
            Return Me.tablepurchasetax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property rewardzpoint() As rewardzpointDataTable
        Get
            Return Me.tablerewardzpoint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property salescomm() As salescommDataTable
        Get
            Return Me.tablesalescomm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property salesinvoice() As salesinvoiceDataTable
        Get
            Return Me.tablesalesinvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property salesreturn() As salesreturnDataTable
        Get
            Return Me.tablesalesreturn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property saletax() As saletaxDataTable
        Get
            Return Me.tablesaletax
        End Get
    End Property
    
End Class
