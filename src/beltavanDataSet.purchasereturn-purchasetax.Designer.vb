Partial Public Class beltavanDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class purchasereturnDataTable
        Inherits Global.System.Data.TypedTableBase(Of purchasereturnRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDN_No = MyBase.Columns("DN_No")
            Me.columnInvoice_No = MyBase.Columns("Invoice_No")
            Me.columnReturn_Date = MyBase.Columns("Return_Date")
            Me.columnVendor_Name = MyBase.Columns("Vendor_Name")
            Me.columnPurchase_Type = MyBase.Columns("Purchase_Type")
            Me.columnTax_Type = MyBase.Columns("Tax_Type")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnBarcode = MyBase.Columns("Barcode")
            Me.columnItem_Code = MyBase.Columns("Item_Code")
            Me.columnItem_Name = MyBase.Columns("Item_Name")
            Me.columnUnit = MyBase.Columns("Unit")
            Me.columnQty_Ret = MyBase.Columns("Qty_Ret")
            Me.columnFree_Qty = MyBase.Columns("Free_Qty")
            Me.columnP_Rate = MyBase.Columns("P_Rate")
            Me.columnS_Rate = MyBase.Columns("S_Rate")
            Me.columnMRP = MyBase.Columns("MRP")
            Me.columnItem_Amt = MyBase.Columns("Item_Amt")
            Me.columnDed_Amt = MyBase.Columns("Ded_Amt")
            Me.columnTax_Amt = MyBase.Columns("Tax_Amt")
            Me.columnTotal_Amt = MyBase.Columns("Total_Amt")
            Me.columnTotal_Value = MyBase.Columns("Total_Value")
            Me.columnTotal_Ded = MyBase.Columns("Total_Ded")
            Me.columnTotal_Tax = MyBase.Columns("Total_Tax")
            Me.columnTotal_Refund = MyBase.Columns("Total_Refund")
            Me.columnEx_Ded_Per = MyBase.Columns("Ex_Ded_Per")
            Me.columnEx_Ded_Amt = MyBase.Columns("Ex_Ded_Amt")
            Me.columnGross_Refund = MyBase.Columns("Gross_Refund")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnLogin_Name = MyBase.Columns("Login_Name")
            Me.columnVendor_ID = MyBase.Columns("Vendor_ID")
            Me.columnCompany_Name = MyBase.Columns("Company_Name")
            Me.columnGroup_Name = MyBase.Columns("Group_Name")
            Me.columnHSNCode = MyBase.Columns("HSNCode")
            Me.columnCGST_Per = MyBase.Columns("CGST_Per")
            Me.columnCGST_Amt = MyBase.Columns("CGST_Amt")
            Me.columnSGST_Per = MyBase.Columns("SGST_Per")
            Me.columnSGST_Amt = MyBase.Columns("SGST_Amt")
            Me.columnIGST_Per = MyBase.Columns("IGST_Per")
            Me.columnIGST_Amt = MyBase.Columns("IGST_Amt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDN_No = New Global.System.Data.DataColumn("DN_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDN_No)
            Me.columnInvoice_No = New Global.System.Data.DataColumn("Invoice_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoice_No)
            Me.columnReturn_Date = New Global.System.Data.DataColumn("Return_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturn_Date)
            Me.columnVendor_Name = New Global.System.Data.DataColumn("Vendor_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor_Name)
            Me.columnPurchase_Type = New Global.System.Data.DataColumn("Purchase_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchase_Type)
            Me.columnTax_Type = New Global.System.Data.DataColumn("Tax_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax_Type)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnBarcode = New Global.System.Data.DataColumn("Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcode)
            Me.columnItem_Code = New Global.System.Data.DataColumn("Item_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem_Code)
            Me.columnItem_Name = New Global.System.Data.DataColumn("Item_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem_Name)
            Me.columnUnit = New Global.System.Data.DataColumn("Unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            Me.columnQty_Ret = New Global.System.Data.DataColumn("Qty_Ret", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty_Ret)
            Me.columnFree_Qty = New Global.System.Data.DataColumn("Free_Qty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFree_Qty)
            Me.columnP_Rate = New Global.System.Data.DataColumn("P_Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_Rate)
            Me.columnS_Rate = New Global.System.Data.DataColumn("S_Rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_Rate)
            Me.columnMRP = New Global.System.Data.DataColumn("MRP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRP)
            Me.columnItem_Amt = New Global.System.Data.DataColumn("Item_Amt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem_Amt)
            Me.columnDed_Amt = New Global.System.Data.DataColumn("Ded_Amt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDed_Amt)
            Me.columnTax_Amt = New Global.System.Data.DataColumn("Tax_Amt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax_Amt)
            Me.columnTotal_Amt = New Global.System.Data.DataColumn("Total_Amt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Amt)
            Me.columnTotal_Value = New Global.System.Data.DataColumn("Total_Value", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Value)
            Me.columnTotal_Ded = New Global.System.Data.DataColumn("Total_Ded", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ded)
            Me.columnTotal_Tax = New Global.System.Data.DataColumn("Total_Tax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Tax)
            Me.columnTotal_Refund = New Global.System.Data.DataColumn("Total_Refund", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Refund)
            Me.columnEx_Ded_Per = New Global.System.Data.DataColumn("Ex_Ded_Per", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEx_Ded_Per)
            Me.columnEx_Ded_Amt = New Global.System.Data.DataColumn("Ex_Ded_Amt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEx_Ded_Amt)
            Me.columnGross_Refund = New Global.System.Data.DataColumn("Gross_Refund", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGross_Refund)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnLogin_Name = New Global.System.Data.DataColumn("Login_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogin_Name)
            Me.columnVendor_ID = New Global.System.Data.DataColumn("Vendor_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendor_ID)
            Me.columnCompany_Name = New Global.System.Data.DataColumn("Company_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany_Name)
            Me.columnGroup_Name = New Global.System.Data.DataColumn("Group_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup_Name)
            Me.columnHSNCode = New Global.System.Data.DataColumn("HSNCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHSNCode)
            Me.columnCGST_Per = New Global.System.Data.DataColumn("CGST_Per", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGST_Per)
            Me.columnCGST_Amt = New Global.System.Data.DataColumn("CGST_Amt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGST_Amt)
            Me.columnSGST_Per = New Global.System.Data.DataColumn("SGST_Per", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGST_Per)
            Me.columnSGST_Amt = New Global.System.Data.DataColumn("SGST_Amt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGST_Amt)
            Me.columnIGST_Per = New Global.System.Data.DataColumn("IGST_Per", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGST_Per)
            Me.columnIGST_Amt = New Global.System.Data.DataColumn("IGST_Amt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGST_Amt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnDN_No.AllowDBNull = false
            Me.columnDN_No.MaxLength = 100
            Me.columnInvoice_No.AllowDBNull = false
            Me.columnInvoice_No.MaxLength = 100
            Me.columnReturn_Date.AllowDBNull = false
            Me.columnVendor_Name.AllowDBNull = false
            Me.columnVendor_Name.MaxLength = 300
            Me.columnPurchase_Type.AllowDBNull = false
            Me.columnPurchase_Type.MaxLength = 100
            Me.columnTax_Type.AllowDBNull = false
            Me.columnTax_Type.MaxLength = 100
            Me.columnAddress.MaxLength = 500
            Me.columnBarcode.AllowDBNull = false
            Me.columnBarcode.MaxLength = 100
            Me.columnItem_Code.AllowDBNull = false
            Me.columnItem_Code.MaxLength = 100
            Me.columnItem_Name.AllowDBNull = false
            Me.columnItem_Name.MaxLength = 300
            Me.columnUnit.MaxLength = 100
            Me.columnQty_Ret.AllowDBNull = false
            Me.columnFree_Qty.AllowDBNull = false
            Me.columnP_Rate.AllowDBNull = false
            Me.columnS_Rate.AllowDBNull = false
            Me.columnMRP.AllowDBNull = false
            Me.columnItem_Amt.AllowDBNull = false
            Me.columnDed_Amt.AllowDBNull = false
            Me.columnTax_Amt.AllowDBNull = false
            Me.columnTotal_Amt.AllowDBNull = false
            Me.columnTotal_Value.AllowDBNull = false
            Me.columnTotal_Ded.AllowDBNull = false
            Me.columnTotal_Tax.AllowDBNull = false
            Me.columnTotal_Refund.AllowDBNull = false
            Me.columnEx_Ded_Per.AllowDBNull = false
            Me.columnEx_Ded_Amt.AllowDBNull = false
            Me.columnGross_Refund.AllowDBNull = false
            Me.columnRemark.MaxLength = 500
            Me.columnLogin_Name.AllowDBNull = false
            Me.columnLogin_Name.MaxLength = 100
            Me.columnVendor_ID.AllowDBNull = false
            Me.columnVendor_ID.MaxLength = 100
            Me.columnCompany_Name.MaxLength = 100
            Me.columnGroup_Name.MaxLength = 100
            Me.columnHSNCode.AllowDBNull = false
            Me.columnHSNCode.MaxLength = 20
            Me.columnCGST_Per.AllowDBNull = false
            Me.columnCGST_Amt.AllowDBNull = false
            Me.columnSGST_Per.AllowDBNull = false
            Me.columnSGST_Amt.AllowDBNull = false
            Me.columnIGST_Per.AllowDBNull = false
            Me.columnIGST_Amt.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewpurchasereturnRow() As purchasereturnRow
            Return CType(Me.NewRow,purchasereturnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New purchasereturnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(purchasereturnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent purchasereturnRowChanged(Me, New purchasereturnRowChangeEvent(CType(e.Row,purchasereturnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent purchasereturnRowChanging(Me, New purchasereturnRowChangeEvent(CType(e.Row,purchasereturnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent purchasereturnRowDeleted(Me, New purchasereturnRowChangeEvent(CType(e.Row,purchasereturnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent purchasereturnRowDeleting(Me, New purchasereturnRowChangeEvent(CType(e.Row,purchasereturnRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovepurchasereturnRow(ByVal row As purchasereturnRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As beltavanDataSet = New beltavanDataSet()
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
            attribute2.FixedValue = "purchasereturnDataTable"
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
    Partial Public Class purchasetaxDataTable
        Inherits Global.System.Data.TypedTableBase(Of purchasetaxRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPurchaseTax_ID As Global.System.Data.DataColumn
        
        Private columnTax_Name As Global.System.Data.DataColumn
        
        Private columnTax_Per As Global.System.Data.DataColumn
        
        Private columnPurchase_Group As Global.System.Data.DataColumn
        
        Private columnPurchase_Ledger As Global.System.Data.DataColumn
        
        Private columnTax_Group As Global.System.Data.DataColumn
        
        Private columnTax_Ledger As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "purchasetax"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PurchaseTax_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseTax_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tax_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tax_PerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax_Per
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Purchase_GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchase_Group
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Purchase_LedgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchase_Ledger
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tax_GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax_Group
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tax_LedgerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax_Ledger
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As purchasetaxRow
            Get
                Return CType(Me.Rows(index),purchasetaxRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event purchasetaxRowChanging As purchasetaxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event purchasetaxRowChanged As purchasetaxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event purchasetaxRowDeleting As purchasetaxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event purchasetaxRowDeleted As purchasetaxRowChangeEventHandler
        
    End Class
    
End Class
