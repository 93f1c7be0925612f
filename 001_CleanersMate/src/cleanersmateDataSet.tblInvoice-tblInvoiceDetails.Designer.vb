Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblInvoiceDataTable
        Inherits Global.System.Data.DataTable
        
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
            Me.columninvInvoiceSubTotal = New Global.System.Data.DataColumn("invInvoiceSubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceSubTotal)
            Me.columninvVatTotal = New Global.System.Data.DataColumn("invVatTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvVatTotal)
            Me.columninvInvoiceAddress = New Global.System.Data.DataColumn("invInvoiceAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceAddress)
            Me.columninvServicesSummary = New Global.System.Data.DataColumn("invServicesSummary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvServicesSummary)
            Me.columninvInvoiceNumber = New Global.System.Data.DataColumn("invInvoiceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceNumber)
            Me.columninvLastInsert = New Global.System.Data.DataColumn("invLastInsert", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvLastInsert)
            Me.columninvInvoiceSourceID = New Global.System.Data.DataColumn("invInvoiceSourceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceSourceID)
            Me.columnLastInsert = New Global.System.Data.DataColumn("LastInsert", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastInsert)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columninvInvoiceID}, true))
            Me.columninvInvoiceID.AutoIncrement = true
            Me.columninvInvoiceID.AllowDBNull = false
            Me.columninvInvoiceID.Unique = true
            Me.columninvInvoiceOurRef.MaxLength = 30
            Me.columninvInvoiceTheirRef.MaxLength = 30
            Me.columninvInvoiceComments.MaxLength = 250
            Me.columninvInvoiceNotes.MaxLength = 536870910
            Me.columninvInvoiceTotal.DefaultValue = CType(0,Decimal)
            Me.columninvInvoiceSubTotal.DefaultValue = CType(0,Decimal)
            Me.columninvInvoiceAddress.MaxLength = 536870910
            Me.columninvServicesSummary.MaxLength = 536870910
            Me.columninvInvoiceNumber.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblInvoiceRow() As tblInvoiceRow
            Return CType(Me.NewRow,tblInvoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblInvoiceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblInvoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblInvoiceRowChanged(Me, New tblInvoiceRowChangeEvent(CType(e.Row,tblInvoiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblInvoiceRowChanging(Me, New tblInvoiceRowChangeEvent(CType(e.Row,tblInvoiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblInvoiceRowDeleted(Me, New tblInvoiceRowChangeEvent(CType(e.Row,tblInvoiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblInvoiceRowDeleting(Me, New tblInvoiceRowChangeEvent(CType(e.Row,tblInvoiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblInvoiceRow(ByVal row As tblInvoiceRow)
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
            attribute2.FixedValue = "tblInvoiceDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblInvoiceDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columndetDetailsID As Global.System.Data.DataColumn
        
        Private columndetInvoiceID As Global.System.Data.DataColumn
        
        Private columndetDetailsServiceID As Global.System.Data.DataColumn
        
        Private columndetDetailsServiceDesc As Global.System.Data.DataColumn
        
        Private columndetDetailsServicePrice As Global.System.Data.DataColumn
        
        Private columndetDetailsQuantity As Global.System.Data.DataColumn
        
        Private columndetVat As Global.System.Data.DataColumn
        
        Private columndetDetailsVAT As Global.System.Data.DataColumn
        
        Private columndetDetailsTotal As Global.System.Data.DataColumn
        
        Private columndetDetailsVATValue As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblInvoiceDetails"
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
        Public ReadOnly Property detDetailsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetDetailsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detInvoiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetInvoiceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detDetailsServiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetDetailsServiceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detDetailsServiceDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetDetailsServiceDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detDetailsServicePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetDetailsServicePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detDetailsQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetDetailsQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detVatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetVat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detDetailsVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetDetailsVAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detDetailsTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetDetailsTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detDetailsVATValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetDetailsVATValue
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblInvoiceDetailsRow
            Get
                Return CType(Me.Rows(index),tblInvoiceDetailsRow)
            End Get
        End Property
        
        Public Event tblInvoiceDetailsRowChanging As tblInvoiceDetailsRowChangeEventHandler
        
        Public Event tblInvoiceDetailsRowChanged As tblInvoiceDetailsRowChangeEventHandler
        
        Public Event tblInvoiceDetailsRowDeleting As tblInvoiceDetailsRowChangeEventHandler
        
        Public Event tblInvoiceDetailsRowDeleted As tblInvoiceDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblInvoiceDetailsRow(ByVal row As tblInvoiceDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblInvoiceDetailsRow(ByVal parenttblInvoiceRowBytblInvoicetblInvoiceDetails As tblInvoiceRow, ByVal parentplServiceRowByplServicetblInvoiceDetails As plServiceRow, ByVal detDetailsServiceDesc As String, ByVal detDetailsServicePrice As Decimal, ByVal detDetailsQuantity As Double, ByVal detVat As Boolean, ByVal detDetailsVAT As Decimal, ByVal detDetailsTotal As Decimal, ByVal detDetailsVATValue As Decimal) As tblInvoiceDetailsRow
            Dim rowtblInvoiceDetailsRow As tblInvoiceDetailsRow = CType(Me.NewRow,tblInvoiceDetailsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, detDetailsServiceDesc, detDetailsServicePrice, detDetailsQuantity, detVat, detDetailsVAT, detDetailsTotal, detDetailsVATValue}
            If (Not (parenttblInvoiceRowBytblInvoicetblInvoiceDetails) Is Nothing) Then
                columnValuesArray(1) = parenttblInvoiceRowBytblInvoicetblInvoiceDetails(0)
            End If
            If (Not (parentplServiceRowByplServicetblInvoiceDetails) Is Nothing) Then
                columnValuesArray(2) = parentplServiceRowByplServicetblInvoiceDetails(0)
            End If
            rowtblInvoiceDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblInvoiceDetailsRow)
            Return rowtblInvoiceDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBydetDetailsID(ByVal detDetailsID As Integer) As tblInvoiceDetailsRow
            Return CType(Me.Rows.Find(New Object() {detDetailsID}),tblInvoiceDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblInvoiceDetailsDataTable = CType(MyBase.Clone,tblInvoiceDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblInvoiceDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndetDetailsID = MyBase.Columns("detDetailsID")
            Me.columndetInvoiceID = MyBase.Columns("detInvoiceID")
            Me.columndetDetailsServiceID = MyBase.Columns("detDetailsServiceID")
            Me.columndetDetailsServiceDesc = MyBase.Columns("detDetailsServiceDesc")
            Me.columndetDetailsServicePrice = MyBase.Columns("detDetailsServicePrice")
            Me.columndetDetailsQuantity = MyBase.Columns("detDetailsQuantity")
            Me.columndetVat = MyBase.Columns("detVat")
            Me.columndetDetailsVAT = MyBase.Columns("detDetailsVAT")
            Me.columndetDetailsTotal = MyBase.Columns("detDetailsTotal")
            Me.columndetDetailsVATValue = MyBase.Columns("detDetailsVATValue")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndetDetailsID = New Global.System.Data.DataColumn("detDetailsID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsID)
            Me.columndetInvoiceID = New Global.System.Data.DataColumn("detInvoiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetInvoiceID)
            Me.columndetDetailsServiceID = New Global.System.Data.DataColumn("detDetailsServiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsServiceID)
            Me.columndetDetailsServiceDesc = New Global.System.Data.DataColumn("detDetailsServiceDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsServiceDesc)
            Me.columndetDetailsServicePrice = New Global.System.Data.DataColumn("detDetailsServicePrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsServicePrice)
            Me.columndetDetailsQuantity = New Global.System.Data.DataColumn("detDetailsQuantity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsQuantity)
            Me.columndetVat = New Global.System.Data.DataColumn("detVat", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetVat)
            Me.columndetDetailsVAT = New Global.System.Data.DataColumn("detDetailsVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsVAT)
            Me.columndetDetailsTotal = New Global.System.Data.DataColumn("detDetailsTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsTotal)
            Me.columndetDetailsVATValue = New Global.System.Data.DataColumn("detDetailsVATValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetDetailsVATValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columndetDetailsID}, true))
            Me.columndetDetailsID.AutoIncrement = true
            Me.columndetDetailsID.AllowDBNull = false
            Me.columndetDetailsID.Unique = true
            Me.columndetDetailsServiceDesc.MaxLength = 536870910
            Me.columndetDetailsQuantity.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblInvoiceDetailsRow() As tblInvoiceDetailsRow
            Return CType(Me.NewRow,tblInvoiceDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblInvoiceDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblInvoiceDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblInvoiceDetailsRowChanged(Me, New tblInvoiceDetailsRowChangeEvent(CType(e.Row,tblInvoiceDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblInvoiceDetailsRowChanging(Me, New tblInvoiceDetailsRowChangeEvent(CType(e.Row,tblInvoiceDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblInvoiceDetailsRowDeleted(Me, New tblInvoiceDetailsRowChangeEvent(CType(e.Row,tblInvoiceDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblInvoiceDetailsRowDeleting(Me, New tblInvoiceDetailsRowChangeEvent(CType(e.Row,tblInvoiceDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblInvoiceDetailsRow(ByVal row As tblInvoiceDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
