Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPackageItemDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPackageItemStairsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPackageItemStairs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPackageItemRow
            Get
                Return CType(Me.Rows(index),tblPackageItemRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPackageItemRow(ByVal row As tblPackageItemRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPackageItemRow( _
                    ByVal plPackageItemValue As String,  _
                    ByVal plPackageItemOrder As Integer,  _
                    ByVal plPackageItemAmt As Decimal,  _
                    ByVal plPackageItemTypeID As Integer,  _
                    ByVal plPackageItemPlace As Decimal,  _
                    ByVal plPackageItemBase As Decimal,  _
                    ByVal plPackageItemBack As Decimal,  _
                    ByVal plPackageItemWidth As Double,  _
                    ByVal plPackageItemLength As Double,  _
                    ByVal plPackageItemStairs As Boolean) As tblPackageItemRow
            Dim rowtblPackageItemRow As tblPackageItemRow = CType(Me.NewRow,tblPackageItemRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, plPackageItemValue, plPackageItemOrder, plPackageItemAmt, plPackageItemTypeID, plPackageItemPlace, plPackageItemBase, plPackageItemBack, plPackageItemWidth, plPackageItemLength, plPackageItemStairs}
            rowtblPackageItemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPackageItemRow)
            Return rowtblPackageItemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByplPackageItemID(ByVal plPackageItemID As Integer) As tblPackageItemRow
            Return CType(Me.Rows.Find(New Object() {plPackageItemID}),tblPackageItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPackageItemDataTable = CType(MyBase.Clone,tblPackageItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPackageItemDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnplPackageItemID = MyBase.Columns("plPackageItemID")
            Me.columnplPackageItemValue = MyBase.Columns("plPackageItemValue")
            Me.columnplPackageItemOrder = MyBase.Columns("plPackageItemOrder")
            Me.columnplPackageItemAmt = MyBase.Columns("plPackageItemAmt")
            Me.columnplPackageItemTypeID = MyBase.Columns("plPackageItemTypeID")
            Me.columnplPackageItemPlace = MyBase.Columns("plPackageItemPlace")
            Me.columnplPackageItemBase = MyBase.Columns("plPackageItemBase")
            Me.columnplPackageItemBack = MyBase.Columns("plPackageItemBack")
            Me.columnplPackageItemWidth = MyBase.Columns("plPackageItemWidth")
            Me.columnplPackageItemLength = MyBase.Columns("plPackageItemLength")
            Me.columnplPackageItemStairs = MyBase.Columns("plPackageItemStairs")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnplPackageItemID = New Global.System.Data.DataColumn("plPackageItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageItemID)
            Me.columnplPackageItemValue = New Global.System.Data.DataColumn("plPackageItemValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageItemValue)
            Me.columnplPackageItemOrder = New Global.System.Data.DataColumn("plPackageItemOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageItemOrder)
            Me.columnplPackageItemAmt = New Global.System.Data.DataColumn("plPackageItemAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageItemAmt)
            Me.columnplPackageItemTypeID = New Global.System.Data.DataColumn("plPackageItemTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageItemTypeID)
            Me.columnplPackageItemPlace = New Global.System.Data.DataColumn("plPackageItemPlace", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageItemPlace)
            Me.columnplPackageItemBase = New Global.System.Data.DataColumn("plPackageItemBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageItemBase)
            Me.columnplPackageItemBack = New Global.System.Data.DataColumn("plPackageItemBack", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageItemBack)
            Me.columnplPackageItemWidth = New Global.System.Data.DataColumn("plPackageItemWidth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageItemWidth)
            Me.columnplPackageItemLength = New Global.System.Data.DataColumn("plPackageItemLength", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageItemLength)
            Me.columnplPackageItemStairs = New Global.System.Data.DataColumn("plPackageItemStairs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageItemStairs)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnplPackageItemID}, true))
            Me.columnplPackageItemID.AutoIncrement = true
            Me.columnplPackageItemID.AllowDBNull = false
            Me.columnplPackageItemID.Unique = true
            Me.columnplPackageItemValue.MaxLength = 50
            Me.columnplPackageItemAmt.DefaultValue = CType(0,Decimal)
            Me.columnplPackageItemPlace.DefaultValue = CType(0,Decimal)
            Me.columnplPackageItemBase.DefaultValue = CType(0,Decimal)
            Me.columnplPackageItemBack.DefaultValue = CType(0,Decimal)
            Me.columnplPackageItemWidth.DefaultValue = CType(0,Double)
            Me.columnplPackageItemLength.DefaultValue = CType(0,Double)
            Me.columnplPackageItemStairs.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPackageItemRow() As tblPackageItemRow
            Return CType(Me.NewRow,tblPackageItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPackageItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPackageItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPackageItemRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPackageItemRowChanged(Me, New tblPackageItemRowChangeEvent(CType(e.Row,tblPackageItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPackageItemRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPackageItemRowChanging(Me, New tblPackageItemRowChangeEvent(CType(e.Row,tblPackageItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPackageItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPackageItemRowDeleted(Me, New tblPackageItemRowChangeEvent(CType(e.Row,tblPackageItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPackageItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPackageItemRowDeleting(Me, New tblPackageItemRowChangeEvent(CType(e.Row,tblPackageItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPackageItemRow(ByVal row As tblPackageItemRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cleanersmateDataSet = New cleanersmateDataSet()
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
            attribute2.FixedValue = "tblPackageItemDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblQuoteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnquoQuoteID As Global.System.Data.DataColumn
        
        Private columnquoClientID As Global.System.Data.DataColumn
        
        Private columnquoTypeID As Global.System.Data.DataColumn
        
        Private columnquoQuoteCreated_dt As Global.System.Data.DataColumn
        
        Private columnquoQuoteJob_dt As Global.System.Data.DataColumn
        
        Private columnquoQuoteAddress As Global.System.Data.DataColumn
        
        Private columnquoQuoteNotes As Global.System.Data.DataColumn
        
        Private columnquoSeqQuo As Global.System.Data.DataColumn
        
        Private columnquoMaintPlans As Global.System.Data.DataColumn
        
        Private columnquoBulkDiscounts As Global.System.Data.DataColumn
        
        Private columnquoQuoteNumber As Global.System.Data.DataColumn
        
        Private columnquoPackages As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblQuote"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quoQuoteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoQuoteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quoClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quoTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quoQuoteCreated_dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoQuoteCreated_dt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quoQuoteJob_dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoQuoteJob_dt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quoQuoteAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoQuoteAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quoQuoteNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoQuoteNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quoSeqQuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoSeqQuo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quoMaintPlansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoMaintPlans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quoBulkDiscountsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoBulkDiscounts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quoQuoteNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoQuoteNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quoPackagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquoPackages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblQuoteRow
            Get
                Return CType(Me.Rows(index),tblQuoteRow)
            End Get
        End Property
        
        Public Event tblQuoteRowChanging As tblQuoteRowChangeEventHandler
        
        Public Event tblQuoteRowChanged As tblQuoteRowChangeEventHandler
        
        Public Event tblQuoteRowDeleting As tblQuoteRowChangeEventHandler
        
        Public Event tblQuoteRowDeleted As tblQuoteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblQuoteRow(ByVal row As tblQuoteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblQuoteRow( _
                    ByVal quoClientID As Integer,  _
                    ByVal quoTypeID As Integer,  _
                    ByVal quoQuoteCreated_dt As Date,  _
                    ByVal quoQuoteJob_dt As Date,  _
                    ByVal quoQuoteAddress As String,  _
                    ByVal quoQuoteNotes As String,  _
                    ByVal quoSeqQuo As Integer,  _
                    ByVal quoMaintPlans As String,  _
                    ByVal quoBulkDiscounts As String,  _
                    ByVal quoQuoteNumber As String,  _
                    ByVal quoPackages As String) As tblQuoteRow
            Dim rowtblQuoteRow As tblQuoteRow = CType(Me.NewRow,tblQuoteRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, quoClientID, quoTypeID, quoQuoteCreated_dt, quoQuoteJob_dt, quoQuoteAddress, quoQuoteNotes, quoSeqQuo, quoMaintPlans, quoBulkDiscounts, quoQuoteNumber, quoPackages}
            rowtblQuoteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblQuoteRow)
            Return rowtblQuoteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByquoQuoteID(ByVal quoQuoteID As Integer) As tblQuoteRow
            Return CType(Me.Rows.Find(New Object() {quoQuoteID}),tblQuoteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblQuoteDataTable = CType(MyBase.Clone,tblQuoteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblQuoteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnquoQuoteID = MyBase.Columns("quoQuoteID")
            Me.columnquoClientID = MyBase.Columns("quoClientID")
            Me.columnquoTypeID = MyBase.Columns("quoTypeID")
            Me.columnquoQuoteCreated_dt = MyBase.Columns("quoQuoteCreated_dt")
            Me.columnquoQuoteJob_dt = MyBase.Columns("quoQuoteJob_dt")
            Me.columnquoQuoteAddress = MyBase.Columns("quoQuoteAddress")
            Me.columnquoQuoteNotes = MyBase.Columns("quoQuoteNotes")
            Me.columnquoSeqQuo = MyBase.Columns("quoSeqQuo")
            Me.columnquoMaintPlans = MyBase.Columns("quoMaintPlans")
            Me.columnquoBulkDiscounts = MyBase.Columns("quoBulkDiscounts")
            Me.columnquoQuoteNumber = MyBase.Columns("quoQuoteNumber")
            Me.columnquoPackages = MyBase.Columns("quoPackages")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnquoQuoteID = New Global.System.Data.DataColumn("quoQuoteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoQuoteID)
            Me.columnquoClientID = New Global.System.Data.DataColumn("quoClientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoClientID)
            Me.columnquoTypeID = New Global.System.Data.DataColumn("quoTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoTypeID)
            Me.columnquoQuoteCreated_dt = New Global.System.Data.DataColumn("quoQuoteCreated_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoQuoteCreated_dt)
            Me.columnquoQuoteJob_dt = New Global.System.Data.DataColumn("quoQuoteJob_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoQuoteJob_dt)
            Me.columnquoQuoteAddress = New Global.System.Data.DataColumn("quoQuoteAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoQuoteAddress)
            Me.columnquoQuoteNotes = New Global.System.Data.DataColumn("quoQuoteNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoQuoteNotes)
            Me.columnquoSeqQuo = New Global.System.Data.DataColumn("quoSeqQuo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoSeqQuo)
            Me.columnquoMaintPlans = New Global.System.Data.DataColumn("quoMaintPlans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoMaintPlans)
            Me.columnquoBulkDiscounts = New Global.System.Data.DataColumn("quoBulkDiscounts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoBulkDiscounts)
            Me.columnquoQuoteNumber = New Global.System.Data.DataColumn("quoQuoteNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoQuoteNumber)
            Me.columnquoPackages = New Global.System.Data.DataColumn("quoPackages", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquoPackages)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnquoQuoteID}, true))
            Me.columnquoQuoteID.AutoIncrement = true
            Me.columnquoQuoteID.AllowDBNull = false
            Me.columnquoQuoteID.Unique = true
            Me.columnquoQuoteAddress.MaxLength = 536870910
            Me.columnquoQuoteNotes.MaxLength = 250
            Me.columnquoMaintPlans.MaxLength = 30
            Me.columnquoBulkDiscounts.MaxLength = 30
            Me.columnquoQuoteNumber.MaxLength = 50
            Me.columnquoPackages.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblQuoteRow() As tblQuoteRow
            Return CType(Me.NewRow,tblQuoteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblQuoteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblQuoteRow)
        End Function
        
    End Class
    
End Class
