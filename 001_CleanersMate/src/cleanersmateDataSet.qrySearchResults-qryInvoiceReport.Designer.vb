Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qrySearchResultsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncliClientID As Global.System.Data.DataColumn
        
        Private columnplClientTypeID As Global.System.Data.DataColumn
        
        Private columnReference As Global.System.Data.DataColumn
        
        Private columnLast_Name As Global.System.Data.DataColumn
        
        Private columnFirst_Name As Global.System.Data.DataColumn
        
        Private columnAddress_1 As Global.System.Data.DataColumn
        
        Private columnAddress_2 As Global.System.Data.DataColumn
        
        Private columnTown As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnType As Global.System.Data.DataColumn
        
        Private columnHome_Tel As Global.System.Data.DataColumn
        
        Private columnWork_Tel As Global.System.Data.DataColumn
        
        Private columnMobile As Global.System.Data.DataColumn
        
        Private columncliCreated_dt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncliClientID = New Global.System.Data.DataColumn("cliClientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliClientID)
            Me.columnplClientTypeID = New Global.System.Data.DataColumn("plClientTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplClientTypeID)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnLast_Name = New Global.System.Data.DataColumn("Last Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Name)
            Me.columnFirst_Name = New Global.System.Data.DataColumn("First Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirst_Name)
            Me.columnAddress_1 = New Global.System.Data.DataColumn("Address 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_1)
            Me.columnAddress_2 = New Global.System.Data.DataColumn("Address 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress_2)
            Me.columnTown = New Global.System.Data.DataColumn("Town", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTown)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnHome_Tel = New Global.System.Data.DataColumn("Home Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHome_Tel)
            Me.columnWork_Tel = New Global.System.Data.DataColumn("Work Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWork_Tel)
            Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columncliCreated_dt = New Global.System.Data.DataColumn("cliCreated_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliCreated_dt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncliClientID}, true))
            Me.columncliClientID.AutoIncrement = true
            Me.columncliClientID.AllowDBNull = false
            Me.columncliClientID.Unique = true
            Me.columnplClientTypeID.AutoIncrement = true
            Me.columnReference.MaxLength = 35
            Me.columnLast_Name.MaxLength = 50
            Me.columnFirst_Name.MaxLength = 50
            Me.columnAddress_1.MaxLength = 80
            Me.columnAddress_2.MaxLength = 80
            Me.columnTown.MaxLength = 50
            Me.columnPostCode.MaxLength = 10
            Me.columnType.MaxLength = 50
            Me.columnHome_Tel.MaxLength = 30
            Me.columnWork_Tel.MaxLength = 30
            Me.columnMobile.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqrySearchResultsRow() As qrySearchResultsRow
            Return CType(Me.NewRow,qrySearchResultsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qrySearchResultsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qrySearchResultsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qrySearchResultsRowChangedEvent) Is Nothing) Then
                RaiseEvent qrySearchResultsRowChanged(Me, New qrySearchResultsRowChangeEvent(CType(e.Row,qrySearchResultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qrySearchResultsRowChangingEvent) Is Nothing) Then
                RaiseEvent qrySearchResultsRowChanging(Me, New qrySearchResultsRowChangeEvent(CType(e.Row,qrySearchResultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qrySearchResultsRowDeletedEvent) Is Nothing) Then
                RaiseEvent qrySearchResultsRowDeleted(Me, New qrySearchResultsRowChangeEvent(CType(e.Row,qrySearchResultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qrySearchResultsRowDeletingEvent) Is Nothing) Then
                RaiseEvent qrySearchResultsRowDeleting(Me, New qrySearchResultsRowChangeEvent(CType(e.Row,qrySearchResultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqrySearchResultsRow(ByVal row As qrySearchResultsRow)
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
            attribute2.FixedValue = "qrySearchResultsDataTable"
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
    Partial Public Class qryInvoiceReportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columninvInvoiceID As Global.System.Data.DataColumn
        
        Private columninvClientID As Global.System.Data.DataColumn
        
        Private columninvInvoiceOurRef As Global.System.Data.DataColumn
        
        Private columninvInvoiceTheirRef As Global.System.Data.DataColumn
        
        Private columninvInvoiceCreated_dt As Global.System.Data.DataColumn
        
        Private columninvInvoiceSent_dt As Global.System.Data.DataColumn
        
        Private columninvInvoiceComments As Global.System.Data.DataColumn
        
        Private columninvInvoiceNotes As Global.System.Data.DataColumn
        
        Private columninvInvoiceDeliveryCharge As Global.System.Data.DataColumn
        
        Private columninvInvoiceTypeID As Global.System.Data.DataColumn
        
        Private columninvInvoiceTermsID As Global.System.Data.DataColumn
        
        Private columninvInvoiceTotal As Global.System.Data.DataColumn
        
        Private columninvVatTotal As Global.System.Data.DataColumn
        
        Private columninvInvoiceSubTotal As Global.System.Data.DataColumn
        
        Private columninvInvoiceAddress As Global.System.Data.DataColumn
        
        Private columninvServicesSummary As Global.System.Data.DataColumn
        
        Private columninvInvoiceNumber As Global.System.Data.DataColumn
        
        Private columnLastInsert As Global.System.Data.DataColumn
        
        Private columninvInvoiceSourceID As Global.System.Data.DataColumn
        
        Private columninvVATValue As Global.System.Data.DataColumn
        
        Private columndetDetailsID As Global.System.Data.DataColumn
        
        Private columndetInvoiceID As Global.System.Data.DataColumn
        
        Private columndetDetailsServiceID As Global.System.Data.DataColumn
        
        Private columndetDetailsServiceDesc As Global.System.Data.DataColumn
        
        Private columndetDetailsServicePrice As Global.System.Data.DataColumn
        
        Private columndetDetailsQuantity As Global.System.Data.DataColumn
        
        Private columndetDetailsVAT As Global.System.Data.DataColumn
        
        Private columndetDetailsTotal As Global.System.Data.DataColumn
        
        Private columndetVat As Global.System.Data.DataColumn
        
        Private columndetDetailsVATValue As Global.System.Data.DataColumn
        
        Private columnplServiceValue As Global.System.Data.DataColumn
        
        Private columnplPaymentTermsValue As Global.System.Data.DataColumn
        
        Private columntblSetID As Global.System.Data.DataColumn
        
        Private columntblSetVAT As Global.System.Data.DataColumn
        
        Private columntblSetCompName As Global.System.Data.DataColumn
        
        Private columntblSetCompAdd1 As Global.System.Data.DataColumn
        
        Private columntblSetCompAdd2 As Global.System.Data.DataColumn
        
        Private columntblSetCompAdd3 As Global.System.Data.DataColumn
        
        Private columntblSetCompTown As Global.System.Data.DataColumn
        
        Private columntblSetCompCounty As Global.System.Data.DataColumn
        
        Private columntblSetCompPostCode As Global.System.Data.DataColumn
        
        Private columntblSetCompTel As Global.System.Data.DataColumn
        
        Private columntblSetCompFax As Global.System.Data.DataColumn
        
        Private columntblSetCompEmail As Global.System.Data.DataColumn
        
        Private columntblSetCompVATNum As Global.System.Data.DataColumn
        
        Private columntblSetCompNum As Global.System.Data.DataColumn
        
        Private columntblSetStartForm As Global.System.Data.DataColumn
        
        Private columntblSetInvPrefix As Global.System.Data.DataColumn
        
        Private columntblSetInvStartNum As Global.System.Data.DataColumn
        
        Private columntblInvNotes As Global.System.Data.DataColumn
        
        Private columntblSetInvFooter As Global.System.Data.DataColumn
        
        Private columntblSetAddSummary As Global.System.Data.DataColumn
        
        Private columntblSetLogo As Global.System.Data.DataColumn
        
        Private columntblSetQuoPrefix As Global.System.Data.DataColumn
        
        Private columntblSetQuoStartNum As Global.System.Data.DataColumn
        
        Private columntblSetQuoNotes As Global.System.Data.DataColumn
        
        Private columntblSetQuoFooter As Global.System.Data.DataColumn
        
        Private columntblSetInvEmailSubject As Global.System.Data.DataColumn
        
        Private columntblSetInvEmailBody As Global.System.Data.DataColumn
        
        Private columntblSetQuoEmailSubject As Global.System.Data.DataColumn
        
        Private columntblSetQuoEmailBody As Global.System.Data.DataColumn
        
        Private columntblSetInvShowZero As Global.System.Data.DataColumn
        
        Private columntblSetSMTPHost As Global.System.Data.DataColumn
        
        Private columntblSetSMPTUser As Global.System.Data.DataColumn
        
        Private columntblSetSMTPPass As Global.System.Data.DataColumn
        
        Private columntblSetSMTPFrom As Global.System.Data.DataColumn
        
        Private columntblSetSMTPMessDelay As Global.System.Data.DataColumn
        
        Private columntblSetSMTPBlock As Global.System.Data.DataColumn
        
        Private columntblSetSMTPBlockDelay As Global.System.Data.DataColumn
        
        Private columntblSetExtra As Global.System.Data.DataColumn
        
        Private columntblSetSingLettLoc As Global.System.Data.DataColumn
        
        Private columntblSetTaxLabel As Global.System.Data.DataColumn
        
        Private columntblSetTaxValue As Global.System.Data.DataColumn
        
        Private columntblSetVersion As Global.System.Data.DataColumn
        
        Private columninvPrintDelivery As Global.System.Data.DataColumn
        
        Private columntblSetCalWorkStart As Global.System.Data.DataColumn
        
        Private columntblSetCalWorkEnd As Global.System.Data.DataColumn
        
        Private columntblSetCalView As Global.System.Data.DataColumn
        
        Private columntblSetRegionID As Global.System.Data.DataColumn
        
        Private columninvSeqInv As Global.System.Data.DataColumn
        
        Private columninvSeqQuo As Global.System.Data.DataColumn
        
        Private columnplPaymentTermsID As Global.System.Data.DataColumn
        
        Private columnplPaymentTermsOrder As Global.System.Data.DataColumn
        
        Private columnplPaymentTermsPaid As Global.System.Data.DataColumn
        
        Private columntblSetOE As Global.System.Data.DataColumn
        
        Private columntblSetInvlogo As Global.System.Data.DataColumn
        
        Private columntblSetCalShowUsers As Global.System.Data.DataColumn
        
        Private columninvInvoicePaid_dt As Global.System.Data.DataColumn
        
        Private columndetDetailsQuantity1 As Global.System.Data.DataColumn
        
        Private columntblSetQuoHideDimensions As Global.System.Data.DataColumn
        
        Private columntblSetSMTPPort As Global.System.Data.DataColumn
        
        Private columntblSettxtUser As Global.System.Data.DataColumn
        
        Private columntblSettxtPass As Global.System.Data.DataColumn
        
        Private columntblSettxtURL As Global.System.Data.DataColumn
        
        Private columntblSettxtFrom As Global.System.Data.DataColumn
        
        Private columntblSettxtURLCredit As Global.System.Data.DataColumn
        
        Private columntblSetFilesLoc As Global.System.Data.DataColumn
        
        Private columntblSetCompMob As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryInvoiceReport"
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
        Public ReadOnly Property invInvoiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceOurRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceOurRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceTheirRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceTheirRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceCreated_dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceCreated_dt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceSent_dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceSent_dt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceCommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceDeliveryChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceDeliveryCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceTermsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceTermsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invVatTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvVatTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceSubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invServicesSummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvServicesSummary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastInsertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastInsert
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceSourceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceSourceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invVATValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvVATValue
            End Get
        End Property
        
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
        Public ReadOnly Property detVatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetVat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property detDetailsVATValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetDetailsVATValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plServiceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplServiceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPaymentTermsValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPaymentTermsValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetVAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompAdd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompAdd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompAdd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompAdd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompAdd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompTownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompCountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompVATNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompVATNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetStartFormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetStartForm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetInvPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetInvPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetInvStartNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetInvStartNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblInvNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblInvNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetInvFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetInvFooter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetAddSummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetAddSummary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetLogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetQuoPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetQuoPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetQuoStartNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetQuoStartNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetQuoNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetQuoNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetQuoFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetQuoFooter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetInvEmailSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetInvEmailSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetInvEmailBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetInvEmailBody
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetQuoEmailSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetQuoEmailSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetQuoEmailBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetQuoEmailBody
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetInvShowZeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetInvShowZero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMTPHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMTPHost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMPTUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMPTUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMTPPassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMTPPass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMTPFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMTPFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMTPMessDelayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMTPMessDelay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMTPBlockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMTPBlock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMTPBlockDelayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMTPBlockDelay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetExtra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSingLettLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSingLettLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetTaxLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetTaxLabel
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event qryInvoiceReportRowChanging As qryInvoiceReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event qryInvoiceReportRowChanged As qryInvoiceReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event qryInvoiceReportRowDeleting As qryInvoiceReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event qryInvoiceReportRowDeleted As qryInvoiceReportRowChangeEventHandler
        
    End Class
    
End Class
