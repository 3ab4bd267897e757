Partial Public Class beltavanDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property setting() As settingDataTable
        Get
            Return Me.tablesetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property smsconfig() As smsconfigDataTable
        Get
            Return Me.tablesmsconfig
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property stockinhand() As stockinhandDataTable
        Get
            Return Me.tablestockinhand
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vendor() As vendorDataTable
        Get
            Return Me.tablevendor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CCompanyWise() As CCompanyWiseDataTable
        Get
            Return Me.tableCCompanyWise
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As beltavanDataSet = CType(MyBase.Clone,beltavanDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableaccesibility = CType(MyBase.Tables("accesibility"),accesibilityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaccesibility) Is Nothing) Then
                Me.tableaccesibility.InitVars
            End If
        End If
        Me.tableaccountgroup = CType(MyBase.Tables("accountgroup"),accountgroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaccountgroup) Is Nothing) Then
                Me.tableaccountgroup.InitVars
            End If
        End If
        Me.tablealteration = CType(MyBase.Tables("alteration"),alterationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablealteration) Is Nothing) Then
                Me.tablealteration.InitVars
            End If
        End If
        Me.tablebarcodesetting = CType(MyBase.Tables("barcodesetting"),barcodesettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebarcodesetting) Is Nothing) Then
                Me.tablebarcodesetting.InitVars
            End If
        End If
        Me.tablecloudsetting = CType(MyBase.Tables("cloudsetting"),cloudsettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecloudsetting) Is Nothing) Then
                Me.tablecloudsetting.InitVars
            End If
        End If
        Me.tablecompany = CType(MyBase.Tables("company"),companyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecompany) Is Nothing) Then
                Me.tablecompany.InitVars
            End If
        End If
        Me.tablecreditpayment = CType(MyBase.Tables("creditpayment"),creditpaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecreditpayment) Is Nothing) Then
                Me.tablecreditpayment.InitVars
            End If
        End If
        Me.tablecreditreceipt = CType(MyBase.Tables("creditreceipt"),creditreceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecreditreceipt) Is Nothing) Then
                Me.tablecreditreceipt.InitVars
            End If
        End If
        Me.tablecurrency = CType(MyBase.Tables("currency"),currencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecurrency) Is Nothing) Then
                Me.tablecurrency.InitVars
            End If
        End If
        Me.tablecustomer = CType(MyBase.Tables("customer"),customerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecustomer) Is Nothing) Then
                Me.tablecustomer.InitVars
            End If
        End If
        Me.tabledamage = CType(MyBase.Tables("damage"),damageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledamage) Is Nothing) Then
                Me.tabledamage.InitVars
            End If
        End If
        Me.tabledelivery = CType(MyBase.Tables("delivery"),deliveryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledelivery) Is Nothing) Then
                Me.tabledelivery.InitVars
            End If
        End If
        Me.tableemailsetting = CType(MyBase.Tables("emailsetting"),emailsettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableemailsetting) Is Nothing) Then
                Me.tableemailsetting.InitVars
            End If
        End If
        Me.tableemployee = CType(MyBase.Tables("employee"),employeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableemployee) Is Nothing) Then
                Me.tableemployee.InitVars
            End If
        End If
        Me.tableentry = CType(MyBase.Tables("entry"),entryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableentry) Is Nothing) Then
                Me.tableentry.InitVars
            End If
        End If
        Me.tableexpense = CType(MyBase.Tables("expense"),expenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexpense) Is Nothing) Then
                Me.tableexpense.InitVars
            End If
        End If
        Me.tableexpensehead = CType(MyBase.Tables("expensehead"),expenseheadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexpensehead) Is Nothing) Then
                Me.tableexpensehead.InitVars
            End If
        End If
        Me.tablegenerateid = CType(MyBase.Tables("generateid"),generateidDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegenerateid) Is Nothing) Then
                Me.tablegenerateid.InitVars
            End If
        End If
        Me.tablehsn = CType(MyBase.Tables("hsn"),hsnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehsn) Is Nothing) Then
                Me.tablehsn.InitVars
            End If
        End If
        Me.tableitem = CType(MyBase.Tables("item"),itemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitem) Is Nothing) Then
                Me.tableitem.InitVars
            End If
        End If
        Me.tableitemgroup = CType(MyBase.Tables("itemgroup"),itemgroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableitemgroup) Is Nothing) Then
                Me.tableitemgroup.InitVars
            End If
        End If
        Me.tableledger = CType(MyBase.Tables("ledger"),ledgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableledger) Is Nothing) Then
                Me.tableledger.InitVars
            End If
        End If
        Me.tablelogin = CType(MyBase.Tables("login"),loginDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelogin) Is Nothing) Then
                Me.tablelogin.InitVars
            End If
        End If
        Me.tableoffer = CType(MyBase.Tables("offer"),offerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableoffer) Is Nothing) Then
                Me.tableoffer.InitVars
            End If
        End If
        Me.tablepointstrans = CType(MyBase.Tables("pointstrans"),pointstransDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepointstrans) Is Nothing) Then
                Me.tablepointstrans.InitVars
            End If
        End If
        Me.tableprintsetting = CType(MyBase.Tables("printsetting"),printsettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprintsetting) Is Nothing) Then
                Me.tableprintsetting.InitVars
            End If
        End If
        Me.tablepurchaseinvoice = CType(MyBase.Tables("purchaseinvoice"),purchaseinvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepurchaseinvoice) Is Nothing) Then
                Me.tablepurchaseinvoice.InitVars
            End If
        End If
        Me.tablepurchaseorder = CType(MyBase.Tables("purchaseorder"),purchaseorderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepurchaseorder) Is Nothing) Then
                Me.tablepurchaseorder.InitVars
            End If
        End If
        Me.tablepurchasereturn = CType(MyBase.Tables("purchasereturn"),purchasereturnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepurchasereturn) Is Nothing) Then
                Me.tablepurchasereturn.InitVars
            End If
        End If
        Me.tablepurchasetax = CType(MyBase.Tables("purchasetax"),purchasetaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepurchasetax) Is Nothing) Then
                Me.tablepurchasetax.InitVars
            End If
        End If
        Me.tablerewardzpoint = CType(MyBase.Tables("rewardzpoint"),rewardzpointDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerewardzpoint) Is Nothing) Then
                Me.tablerewardzpoint.InitVars
            End If
        End If
        Me.tablesalescomm = CType(MyBase.Tables("salescomm"),salescommDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesalescomm) Is Nothing) Then
                Me.tablesalescomm.InitVars
            End If
        End If
        Me.tablesalesinvoice = CType(MyBase.Tables("salesinvoice"),salesinvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesalesinvoice) Is Nothing) Then
                Me.tablesalesinvoice.InitVars
            End If
        End If
        Me.tablesalesreturn = CType(MyBase.Tables("salesreturn"),salesreturnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesalesreturn) Is Nothing) Then
                Me.tablesalesreturn.InitVars
            End If
        End If
        Me.tablesaletax = CType(MyBase.Tables("saletax"),saletaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesaletax) Is Nothing) Then
                Me.tablesaletax.InitVars
            End If
        End If
        Me.tablesetting = CType(MyBase.Tables("setting"),settingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesetting) Is Nothing) Then
                Me.tablesetting.InitVars
            End If
        End If
        Me.tablesmsconfig = CType(MyBase.Tables("smsconfig"),smsconfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesmsconfig) Is Nothing) Then
                Me.tablesmsconfig.InitVars
            End If
        End If
        Me.tablestockinhand = CType(MyBase.Tables("stockinhand"),stockinhandDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestockinhand) Is Nothing) Then
                Me.tablestockinhand.InitVars
            End If
        End If
        Me.tablevendor = CType(MyBase.Tables("vendor"),vendorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevendor) Is Nothing) Then
                Me.tablevendor.InitVars
            End If
        End If
        Me.tableCCompanyWise = CType(MyBase.Tables("CCompanyWise"),CCompanyWiseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCCompanyWise) Is Nothing) Then
                Me.tableCCompanyWise.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "beltavanDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/beltavanDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableaccesibility = New accesibilityDataTable()
        MyBase.Tables.Add(Me.tableaccesibility)
        Me.tableaccountgroup = New accountgroupDataTable()
        MyBase.Tables.Add(Me.tableaccountgroup)
        Me.tablealteration = New alterationDataTable()
        MyBase.Tables.Add(Me.tablealteration)
        Me.tablebarcodesetting = New barcodesettingDataTable()
        MyBase.Tables.Add(Me.tablebarcodesetting)
        Me.tablecloudsetting = New cloudsettingDataTable()
        MyBase.Tables.Add(Me.tablecloudsetting)
        Me.tablecompany = New companyDataTable()
        MyBase.Tables.Add(Me.tablecompany)
        Me.tablecreditpayment = New creditpaymentDataTable()
        MyBase.Tables.Add(Me.tablecreditpayment)
        Me.tablecreditreceipt = New creditreceiptDataTable()
        MyBase.Tables.Add(Me.tablecreditreceipt)
        Me.tablecurrency = New currencyDataTable()
        MyBase.Tables.Add(Me.tablecurrency)
        Me.tablecustomer = New customerDataTable()
        MyBase.Tables.Add(Me.tablecustomer)
        Me.tabledamage = New damageDataTable()
        MyBase.Tables.Add(Me.tabledamage)
        Me.tabledelivery = New deliveryDataTable()
        MyBase.Tables.Add(Me.tabledelivery)
        Me.tableemailsetting = New emailsettingDataTable()
        MyBase.Tables.Add(Me.tableemailsetting)
        Me.tableemployee = New employeeDataTable()
        MyBase.Tables.Add(Me.tableemployee)
        Me.tableentry = New entryDataTable()
        MyBase.Tables.Add(Me.tableentry)
        Me.tableexpense = New expenseDataTable()
        MyBase.Tables.Add(Me.tableexpense)
        Me.tableexpensehead = New expenseheadDataTable()
        MyBase.Tables.Add(Me.tableexpensehead)
        Me.tablegenerateid = New generateidDataTable()
        MyBase.Tables.Add(Me.tablegenerateid)
        Me.tablehsn = New hsnDataTable()
        MyBase.Tables.Add(Me.tablehsn)
        Me.tableitem = New itemDataTable()
        MyBase.Tables.Add(Me.tableitem)
        Me.tableitemgroup = New itemgroupDataTable()
        MyBase.Tables.Add(Me.tableitemgroup)
        Me.tableledger = New ledgerDataTable()
        MyBase.Tables.Add(Me.tableledger)
        Me.tablelogin = New loginDataTable()
        MyBase.Tables.Add(Me.tablelogin)
        Me.tableoffer = New offerDataTable()
        MyBase.Tables.Add(Me.tableoffer)
        Me.tablepointstrans = New pointstransDataTable()
        MyBase.Tables.Add(Me.tablepointstrans)
        Me.tableprintsetting = New printsettingDataTable()
        MyBase.Tables.Add(Me.tableprintsetting)
        Me.tablepurchaseinvoice = New purchaseinvoiceDataTable()
        MyBase.Tables.Add(Me.tablepurchaseinvoice)
        Me.tablepurchaseorder = New purchaseorderDataTable()
        MyBase.Tables.Add(Me.tablepurchaseorder)
        Me.tablepurchasereturn = New purchasereturnDataTable()
        MyBase.Tables.Add(Me.tablepurchasereturn)
        Me.tablepurchasetax = New purchasetaxDataTable()
        MyBase.Tables.Add(Me.tablepurchasetax)
        Me.tablerewardzpoint = New rewardzpointDataTable()
        MyBase.Tables.Add(Me.tablerewardzpoint)
        Me.tablesalescomm = New salescommDataTable()
        MyBase.Tables.Add(Me.tablesalescomm)
        Me.tablesalesinvoice = New salesinvoiceDataTable()
        MyBase.Tables.Add(Me.tablesalesinvoice)
        Me.tablesalesreturn = New salesreturnDataTable()
        MyBase.Tables.Add(Me.tablesalesreturn)
        Me.tablesaletax = New saletaxDataTable()
        MyBase.Tables.Add(Me.tablesaletax)
        Me.tablesetting = New settingDataTable()
        MyBase.Tables.Add(Me.tablesetting)
        Me.tablesmsconfig = New smsconfigDataTable()
        MyBase.Tables.Add(Me.tablesmsconfig)
        Me.tablestockinhand = New stockinhandDataTable()
        MyBase.Tables.Add(Me.tablestockinhand)
        Me.tablevendor = New vendorDataTable()
        MyBase.Tables.Add(Me.tablevendor)
        Me.tableCCompanyWise = New CCompanyWiseDataTable()
        MyBase.Tables.Add(Me.tableCCompanyWise)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeaccesibility() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeaccountgroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializealteration() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializebarcodesetting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecloudsetting() As Boolean
        Return false
    End Function
    
End Class
