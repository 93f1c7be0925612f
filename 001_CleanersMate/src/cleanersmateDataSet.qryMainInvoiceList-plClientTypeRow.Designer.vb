Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryMainInvoiceListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columninvInvoiceID = New Global.System.Data.DataColumn("invInvoiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceID)
            Me.columninvClientID = New Global.System.Data.DataColumn("invClientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvClientID)
            Me.columninvInvoiceOurRef = New Global.System.Data.DataColumn("invInvoiceOurRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceOurRef)
            Me.columninvInvoiceTheirRef = New Global.System.Data.DataColumn("invInvoiceTheirRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceTheirRef)
            Me.columninvInvoiceCreated_dt = New Global.System.Data.DataColumn("invInvoiceCreated_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceCreated_dt)
            Me.columninvInvoiceSent_dt = New Global.System.Data.DataColumn("invInvoiceSent_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceSent_dt)
            Me.columninvInvoiceComments = New Global.System.Data.DataColumn("invInvoiceComments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceComments)
            Me.columninvInvoiceNotes = New Global.System.Data.DataColumn("invInvoiceNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceNotes)
            Me.columninvInvoiceDeliveryCharge = New Global.System.Data.DataColumn("invInvoiceDeliveryCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceDeliveryCharge)
            Me.columninvInvoiceTypeID = New Global.System.Data.DataColumn("invInvoiceTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceTypeID)
            Me.columninvInvoiceTermsID = New Global.System.Data.DataColumn("invInvoiceTermsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceTermsID)
            Me.columninvInvoiceTotal = New Global.System.Data.DataColumn("invInvoiceTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceTotal)
            Me.columninvVatTotal = New Global.System.Data.DataColumn("invVatTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvVatTotal)
            Me.columninvInvoiceSubTotal = New Global.System.Data.DataColumn("invInvoiceSubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceSubTotal)
            Me.columninvInvoiceAddress = New Global.System.Data.DataColumn("invInvoiceAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceAddress)
            Me.columninvServicesSummary = New Global.System.Data.DataColumn("invServicesSummary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvServicesSummary)
            Me.columninvInvoiceNumber = New Global.System.Data.DataColumn("invInvoiceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceNumber)
            Me.columnLastInsert = New Global.System.Data.DataColumn("LastInsert", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastInsert)
            Me.columninvInvoiceSourceID = New Global.System.Data.DataColumn("invInvoiceSourceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceSourceID)
            Me.columninvVATValue = New Global.System.Data.DataColumn("invVATValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvVATValue)
            Me.columninvPrintDelivery = New Global.System.Data.DataColumn("invPrintDelivery", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvPrintDelivery)
            Me.columninvSeqInv = New Global.System.Data.DataColumn("invSeqInv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvSeqInv)
            Me.columninvSeqQuo = New Global.System.Data.DataColumn("invSeqQuo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvSeqQuo)
            Me.columninvInvoicePaid_dt = New Global.System.Data.DataColumn("invInvoicePaid_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoicePaid_dt)
            Me.columncliHomeTel = New Global.System.Data.DataColumn("cliHomeTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliHomeTel)
            Me.columncliWorkTel = New Global.System.Data.DataColumn("cliWorkTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliWorkTel)
            Me.columncliMobile = New Global.System.Data.DataColumn("cliMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliMobile)
            Me.columninvInvoiceID.AutoIncrement = true
            Me.columninvInvoiceOurRef.MaxLength = 30
            Me.columninvInvoiceTheirRef.MaxLength = 30
            Me.columninvInvoiceComments.MaxLength = 250
            Me.columninvInvoiceNotes.MaxLength = 536870910
            Me.columninvInvoiceAddress.MaxLength = 536870910
            Me.columninvServicesSummary.MaxLength = 536870910
            Me.columninvInvoiceNumber.MaxLength = 50
            Me.columncliHomeTel.MaxLength = 30
            Me.columncliWorkTel.MaxLength = 30
            Me.columncliMobile.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryMainInvoiceListRow() As qryMainInvoiceListRow
            Return CType(Me.NewRow,qryMainInvoiceListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryMainInvoiceListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryMainInvoiceListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryMainInvoiceListRowChanged(Me, New qryMainInvoiceListRowChangeEvent(CType(e.Row,qryMainInvoiceListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryMainInvoiceListRowChanging(Me, New qryMainInvoiceListRowChangeEvent(CType(e.Row,qryMainInvoiceListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryMainInvoiceListRowDeleted(Me, New qryMainInvoiceListRowChangeEvent(CType(e.Row,qryMainInvoiceListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryMainInvoiceListRowDeleting(Me, New qryMainInvoiceListRowChangeEvent(CType(e.Row,qryMainInvoiceListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryMainInvoiceListRow(ByVal row As qryMainInvoiceListRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As cleanersmateDataSet = New cleanersmateDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qryMainInvoiceListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class plSubtractionReasonDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnplSubtractionReasonID As Global.System.Data.DataColumn
        
        Private columnplSubtractionReasonValue As Global.System.Data.DataColumn
        
        Private columnplSubtractionReasonOrder As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "plSubtractionReason"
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
        Public ReadOnly Property plSubtractionReasonIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplSubtractionReasonID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plSubtractionReasonValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplSubtractionReasonValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plSubtractionReasonOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplSubtractionReasonOrder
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As plSubtractionReasonRow
            Get
                Return CType(Me.Rows(index),plSubtractionReasonRow)
            End Get
        End Property
        
        Public Event plSubtractionReasonRowChanging As plSubtractionReasonRowChangeEventHandler
        
        Public Event plSubtractionReasonRowChanged As plSubtractionReasonRowChangeEventHandler
        
        Public Event plSubtractionReasonRowDeleting As plSubtractionReasonRowChangeEventHandler
        
        Public Event plSubtractionReasonRowDeleted As plSubtractionReasonRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddplSubtractionReasonRow(ByVal row As plSubtractionReasonRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddplSubtractionReasonRow(ByVal plSubtractionReasonValue As String, ByVal plSubtractionReasonOrder As Integer) As plSubtractionReasonRow
            Dim rowplSubtractionReasonRow As plSubtractionReasonRow = CType(Me.NewRow,plSubtractionReasonRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, plSubtractionReasonValue, plSubtractionReasonOrder}
            rowplSubtractionReasonRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowplSubtractionReasonRow)
            Return rowplSubtractionReasonRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByplSubtractionReasonID(ByVal plSubtractionReasonID As Integer) As plSubtractionReasonRow
            Return CType(Me.Rows.Find(New Object() {plSubtractionReasonID}),plSubtractionReasonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As plSubtractionReasonDataTable = CType(MyBase.Clone,plSubtractionReasonDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New plSubtractionReasonDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnplSubtractionReasonID = MyBase.Columns("plSubtractionReasonID")
            Me.columnplSubtractionReasonValue = MyBase.Columns("plSubtractionReasonValue")
            Me.columnplSubtractionReasonOrder = MyBase.Columns("plSubtractionReasonOrder")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnplSubtractionReasonID = New Global.System.Data.DataColumn("plSubtractionReasonID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplSubtractionReasonID)
            Me.columnplSubtractionReasonValue = New Global.System.Data.DataColumn("plSubtractionReasonValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplSubtractionReasonValue)
            Me.columnplSubtractionReasonOrder = New Global.System.Data.DataColumn("plSubtractionReasonOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplSubtractionReasonOrder)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnplSubtractionReasonID}, true))
            Me.columnplSubtractionReasonID.AutoIncrement = true
            Me.columnplSubtractionReasonID.AllowDBNull = false
            Me.columnplSubtractionReasonID.Unique = true
            Me.columnplSubtractionReasonValue.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewplSubtractionReasonRow() As plSubtractionReasonRow
            Return CType(Me.NewRow,plSubtractionReasonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New plSubtractionReasonRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(plSubtractionReasonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent plSubtractionReasonRowChanged(Me, New plSubtractionReasonRowChangeEvent(CType(e.Row,plSubtractionReasonRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent plSubtractionReasonRowChanging(Me, New plSubtractionReasonRowChangeEvent(CType(e.Row,plSubtractionReasonRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent plSubtractionReasonRowDeleted(Me, New plSubtractionReasonRowChangeEvent(CType(e.Row,plSubtractionReasonRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent plSubtractionReasonRowDeleting(Me, New plSubtractionReasonRowChangeEvent(CType(e.Row,plSubtractionReasonRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveplSubtractionReasonRow(ByVal row As plSubtractionReasonRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As cleanersmateDataSet = New cleanersmateDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "plSubtractionReasonDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class plClientTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableplClientType As plClientTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableplClientType = CType(Me.Table,plClientTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plClientTypeID() As Integer
            Get
                Return CType(Me(Me.tableplClientType.plClientTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableplClientType.plClientTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plClientTypeValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableplClientType.plClientTypeValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plClientTypeValue' in table 'plClientType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplClientType.plClientTypeValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plClientTypeOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableplClientType.plClientTypeOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plClientTypeOrder' in table 'plClientType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplClientType.plClientTypeOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplClientTypeValueNull() As Boolean
            Return Me.IsNull(Me.tableplClientType.plClientTypeValueColumn)
        End Function
        
    End Class
    
End Class
