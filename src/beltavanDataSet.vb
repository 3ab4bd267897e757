' Holds two typed in-memory tables for one DataSet: purchase tax entries (integer key, ID, name,
' percentage, and group and ledger strings) and reward-point entries (integer key, ID string,
' percentage and amount). InitClass builds each table's columns, key and limits, and caches the
' columns in fields that the typed accessors read; InitVars re-binds those fields by name whenever
' the Columns collection is rebuilt, as in Clone or deserialization. NewRowFromBuilder makes every
' row the table creates a typed row, so NewRow, the Add helpers and FindByID can cast safely. The
' ID key counts down from -1, so rows added in memory get negative IDs. Base row notifications are
' forwarded as typed events, and a static method supplies the XML schema used when a table is
' serialized on its own.
Partial Public Class beltavanDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class purchasetaxDataTable
        Inherits Global.System.Data.TypedTableBase(Of purchasetaxRow)
        
        ''' <summary>
        ''' Appends a row made by NewpurchasetaxRow. Rows.Add checks the constraints, so a duplicate
        ''' ID or an unset required column throws and the row is not added. A row that already
        ''' belongs to a table also throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddpurchasetaxRow(ByVal row As purchasetaxRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call and returns it for further use. For example, on
        ''' an empty table the first call gets ID -1 and the second gets -2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddpurchasetaxRow(ByVal PurchaseTax_ID As String, ByVal Tax_Name As String, ByVal Tax_Per As Double, ByVal Purchase_Group As String, ByVal Purchase_Ledger As String, ByVal Tax_Group As String, ByVal Tax_Ledger As String) As purchasetaxRow
            ' NewRow goes through NewRowFromBuilder, which is why this cast to purchasetaxRow
            ' holds.
            Dim rowpurchasetaxRow As purchasetaxRow = CType(Me.NewRow,purchasetaxRow)
            ' Values must follow the column order set in InitClass. The leading Nothing fills the
            ' ID slot, and ItemArray skips null entries, so the auto-increment value stays in
            ' place. Reordering the columns without changing this array would put values in the
            ' wrong columns, or fail conversion, such as a name string going into the Double
            ' Tax_Per.
            Dim columnValuesArray() As Object = New Object() {Nothing, PurchaseTax_ID, Tax_Name, Tax_Per, Purchase_Group, Purchase_Ledger, Tax_Group, Tax_Ledger}
            ' Each value is converted and checked as it is set, so a Tax_Name longer than 300
            ' characters throws here, before the row is added.
            rowpurchasetaxRow.ItemArray = columnValuesArray
            ' A string argument passed as Nothing is skipped by ItemArray and stays DBNull.
            ' Because every column is non-nullable, that makes this Add throw.
            Me.Rows.Add(rowpurchasetaxRow)
            Return rowpurchasetaxRow
        End Function
        
        ''' <summary>
        ''' Looks up the primary key that InitClass sets on ID. Returns Nothing when no row has that
        ''' ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As purchasetaxRow
            Return CType(Me.Rows.Find(New Object() {ID}),purchasetaxRow)
        End Function
        
        ''' <summary>
        ''' Copies the schema but not the rows. InitVars re-reads every column field by name from
        ''' the clone's own Columns, so the clone's typed properties do not point at this table's
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As purchasetaxDataTable = CType(MyBase.Clone,purchasetaxDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base table calls this when it needs a fresh instance, as during Clone, so copies
        ''' keep the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New purchasetaxDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field by name from the current Columns collection. A name not found
        ''' leaves its field Nothing, and any typed accessor using that field then fails. It must
        ''' run after the collection is filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPurchaseTax_ID = MyBase.Columns("PurchaseTax_ID")
            Me.columnTax_Name = MyBase.Columns("Tax_Name")
            Me.columnTax_Per = MyBase.Columns("Tax_Per")
            Me.columnPurchase_Group = MyBase.Columns("Purchase_Group")
            Me.columnPurchase_Ledger = MyBase.Columns("Purchase_Ledger")
            Me.columnTax_Group = MyBase.Columns("Tax_Group")
            Me.columnTax_Ledger = MyBase.Columns("Tax_Ledger")
        End Sub
        
        ''' <summary>
        ''' Defines the schema. The order of the Columns.Add calls fixes the ordinal positions that
        ''' the ItemArray in AddpurchasetaxRow depends on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPurchaseTax_ID = New Global.System.Data.DataColumn("PurchaseTax_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseTax_ID)
            Me.columnTax_Name = New Global.System.Data.DataColumn("Tax_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax_Name)
            Me.columnTax_Per = New Global.System.Data.DataColumn("Tax_Per", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax_Per)
            Me.columnPurchase_Group = New Global.System.Data.DataColumn("Purchase_Group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchase_Group)
            Me.columnPurchase_Ledger = New Global.System.Data.DataColumn("Purchase_Ledger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchase_Ledger)
            Me.columnTax_Group = New Global.System.Data.DataColumn("Tax_Group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax_Group)
            Me.columnTax_Ledger = New Global.System.Data.DataColumn("Tax_Ledger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax_Ledger)
            ' The last argument makes this constraint the primary key on ID, which Rows.Find in
            ' FindByID requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' The seed and step of -1 number new rows -1, -2, -3 and so on, so in-memory keys stay
            ' negative.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' Every column is required. PurchaseTax_ID is capped at 100 characters and the other
            ' strings at 300, and a longer value is rejected when it is assigned.
            Me.columnPurchaseTax_ID.AllowDBNull = false
            Me.columnPurchaseTax_ID.MaxLength = 100
            Me.columnTax_Name.AllowDBNull = false
            Me.columnTax_Name.MaxLength = 300
            ' Tax_Per only has to be present; no range is enforced on the Double value.
            Me.columnTax_Per.AllowDBNull = false
            Me.columnPurchase_Group.AllowDBNull = false
            Me.columnPurchase_Group.MaxLength = 300
            Me.columnPurchase_Ledger.AllowDBNull = false
            Me.columnPurchase_Ledger.MaxLength = 300
            Me.columnTax_Group.AllowDBNull = false
            Me.columnTax_Group.MaxLength = 300
            Me.columnTax_Ledger.AllowDBNull = false
            Me.columnTax_Ledger.MaxLength = 300
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with the required columns not yet filled. Set them all before
        ''' passing the row to AddpurchasetaxRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewpurchasetaxRow() As purchasetaxRow
            Return CType(Me.NewRow,purchasetaxRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this for every row it creates, including rows loaded from data.
        ''' This keeps every cast of e.Row and Rows items to purchasetaxRow valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New purchasetaxRow(builder)
        End Function
        
        ''' <summary>
        ''' Gives the base table the row class to use when it creates arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(purchasetaxRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers see the change before typed
        ''' subscribers. The typed event is raised only when someone has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' purchasetaxRowChangedEvent is the delegate field behind the event. Testing it avoids
            ' building event arguments when there are no handlers.
            If (Not (Me.purchasetaxRowChangedEvent) Is Nothing) Then
                RaiseEvent purchasetaxRowChanged(Me, New purchasetaxRowChangeEvent(CType(e.Row,purchasetaxRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed. An exception thrown by a handler stops the change
        ''' and reaches the code that made it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.purchasetaxRowChangingEvent) Is Nothing) Then
                RaiseEvent purchasetaxRowChanging(Me, New purchasetaxRowChangeEvent(CType(e.Row,purchasetaxRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By this point the row is in the Deleted state, so a handler that reads its current
        ''' column values gets an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.purchasetaxRowDeletedEvent) Is Nothing) Then
                RaiseEvent purchasetaxRowDeleted(Me, New purchasetaxRowChangeEvent(CType(e.Row,purchasetaxRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row can still be read, before it is marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.purchasetaxRowDeletingEvent) Is Nothing) Then
                RaiseEvent purchasetaxRowDeleting(Me, New purchasetaxRowChangeEvent(CType(e.Row,purchasetaxRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection at once. Unlike marking it deleted, this leaves no
        ''' Deleted row for a later update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovepurchasetaxRow(ByVal row As purchasetaxRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds a schema type with two wildcard parts: optional inline XSD elements, then one
        ''' required diffgram element. Fixed attributes carry the DataSet namespace and this table's
        ''' type name. The DataSet schema is added to xs unless a byte-identical schema is already
        ''' there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its namespace and schema.
            Dim ds As beltavanDataSet = New beltavanDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Allows zero or more embedded XSD elements. ProcessContents Lax validates them only
            ' where a matching schema is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The diffgram section must appear at least once, and by default at most once.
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
            attribute2.FixedValue = "purchasetaxDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The comparison runs only when xs already holds a schema for the same target
            ' namespace; otherwise the schema is added directly.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serializes our schema once into s1. Each candidate with the same namespace
                    ' is then serialized into s2 and compared byte for byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 so that bytes from the previous candidate cannot mix into this
                        ' comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Different lengths mean the schemas cannot match, so the byte loop is
                        ' skipped.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The body is empty on purpose: the condition reads one byte from each
                            ' stream and stops at the first mismatch or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched. For example, two
                            ' 1200-byte schemas with no mismatch leave Position at 1200, and the
                            ' type is returned without adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return, so both streams are always
                    ' closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the namespace, or none matched byte for byte. A schema
            ' with the same namespace but different content still gets added alongside the ones
            ' already there.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class rewardzpointDataTable
        Inherits Global.System.Data.TypedTableBase(Of rewardzpointRow)
        
        ''' <summary>
        ''' Set by InitClass and re-bound by InitVars. IDColumn returns this field directly.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnRW_ID As Global.System.Data.DataColumn
        
        Private columnRW_Per As Global.System.Data.DataColumn
        
        Private columnRW_Amt As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name, then builds columns and constraints with InitClass, bracketed by
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "rewardzpoint"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but no columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' DataSet, otherwise they are left to come from whichever DataSet this table joins. A
        ''' source table with no DataSet throws NullReferenceException when these properties are
        ''' compared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names through ToString.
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
        ''' The base constructor rebuilds the columns from the serialized data. InitClass is
        ''' therefore not called, and InitVars binds the fields to the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached field, which is Nothing until InitClass or InitVars has run. The
        ''' three column properties below follow the same rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RW_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRW_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RW_PerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRW_Per
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RW_AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRW_Amt
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(false) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index is zero-based. An out-of-range index throws from the Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As rewardzpointRow
            Get
                Return CType(Me.Rows(index),rewardzpointRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by the OnRow overrides below with the row already cast to rewardzpointRow. Each
        ''' event fires only when there is a subscriber.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rewardzpointRowChanging As rewardzpointRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rewardzpointRowChanged As rewardzpointRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rewardzpointRowDeleting As rewardzpointRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event rewardzpointRowDeleted As rewardzpointRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a prepared row. Rows.Add throws on a duplicate ID or on a required column left
        ''' unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddrewardzpointRow(ByVal row As rewardzpointRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' For example, ("R1", 5.0, 50.0) becomes the values {Nothing, "R1", 5.0, 50.0}, and in an
        ''' empty table the row gets ID -1. An RW_ID longer than 50 characters throws when the
        ''' values are set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddrewardzpointRow(ByVal RW_ID As String, ByVal RW_Per As Double, ByVal RW_Amt As Double) As rewardzpointRow
            Dim rowrewardzpointRow As rewardzpointRow = CType(Me.NewRow,rewardzpointRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RW_ID, RW_Per, RW_Amt}
            rowrewardzpointRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrewardzpointRow)
            Return rowrewardzpointRow
        End Function
        
        ''' <summary>
        ''' Uses the primary key on ID set in InitClass. Returns Nothing when there is no match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As rewardzpointRow
            Return CType(Me.Rows.Find(New Object() {ID}),rewardzpointRow)
        End Function
        
        ''' <summary>
        ''' The clone has the schema only. InitVars points its fields at its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As rewardzpointDataTable = CType(MyBase.Clone,rewardzpointDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps copies made by the base table typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New rewardzpointDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by name, so renaming a column in InitClass without changing it here
        ''' leaves the field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnRW_ID = MyBase.Columns("RW_ID")
            Me.columnRW_Per = MyBase.Columns("RW_Per")
            Me.columnRW_Amt = MyBase.Columns("RW_Amt")
        End Sub
        
        ''' <summary>
        ''' Column order here must match the value array in AddrewardzpointRow: ID, RW_ID, RW_Per,
        ''' RW_Amt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnRW_ID = New Global.System.Data.DataColumn("RW_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRW_ID)
            Me.columnRW_Per = New Global.System.Data.DataColumn("RW_Per", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRW_Per)
            Me.columnRW_Amt = New Global.System.Data.DataColumn("RW_Amt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRW_Amt)
            ' Makes ID the primary key that FindByID depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' The first new row gets -1, the next -2, and so on.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' RW_ID is required and capped at 50 characters. RW_Per and RW_Amt are required
            ' Doubles with no range check.
            Me.columnRW_ID.AllowDBNull = false
            Me.columnRW_ID.MaxLength = 50
            Me.columnRW_Per.AllowDBNull = false
            Me.columnRW_Amt.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row. Fill RW_ID, RW_Per and RW_Amt before adding it, or the Add
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewrewardzpointRow() As rewardzpointRow
            Return CType(Me.NewRow,rewardzpointRow)
        End Function
        
        ''' <summary>
        ''' Every row this table creates is a rewardzpointRow, which keeps the casts in Item,
        ''' FindByID and the event overrides valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New rewardzpointRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(rewardzpointRow)
        End Function
        
        ''' <summary>
        ''' The base RowChanged handlers run first, then the typed event if it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.rewardzpointRowChangedEvent) Is Nothing) Then
                RaiseEvent rewardzpointRowChanged(Me, New rewardzpointRowChangeEvent(CType(e.Row,rewardzpointRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A handler that throws here stops the pending change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.rewardzpointRowChangingEvent) Is Nothing) Then
                RaiseEvent rewardzpointRowChanging(Me, New rewardzpointRowChangeEvent(CType(e.Row,rewardzpointRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is already in the Deleted state, so its current values cannot be read here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.rewardzpointRowDeletedEvent) Is Nothing) Then
                RaiseEvent rewardzpointRowDeleted(Me, New rewardzpointRowChangeEvent(CType(e.Row,rewardzpointRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, while its values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.rewardzpointRowDeletingEvent) Is Nothing) Then
                RaiseEvent rewardzpointRowDeleting(Me, New rewardzpointRowChangeEvent(CType(e.Row,rewardzpointRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row at once instead of marking it Deleted, so no pending delete remains.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoverewardzpointRow(ByVal row As rewardzpointRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
