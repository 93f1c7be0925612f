Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClientDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncliClientID = New Global.System.Data.DataColumn("cliClientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliClientID)
            Me.columncliClientFirstName = New Global.System.Data.DataColumn("cliClientFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliClientFirstName)
            Me.columncliClientLastName = New Global.System.Data.DataColumn("cliClientLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliClientLastName)
            Me.columncliTitleID = New Global.System.Data.DataColumn("cliTitleID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliTitleID)
            Me.columncliAdd1 = New Global.System.Data.DataColumn("cliAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliAdd1)
            Me.columncliAdd2 = New Global.System.Data.DataColumn("cliAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliAdd2)
            Me.columncliAdd3 = New Global.System.Data.DataColumn("cliAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliAdd3)
            Me.columncliTown = New Global.System.Data.DataColumn("cliTown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliTown)
            Me.columncliCounty = New Global.System.Data.DataColumn("cliCounty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliCounty)
            Me.columncliPostCode = New Global.System.Data.DataColumn("cliPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliPostCode)
            Me.columncliHomeTel = New Global.System.Data.DataColumn("cliHomeTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliHomeTel)
            Me.columncliWorkTel = New Global.System.Data.DataColumn("cliWorkTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliWorkTel)
            Me.columncliMobile = New Global.System.Data.DataColumn("cliMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliMobile)
            Me.columncliEmail = New Global.System.Data.DataColumn("cliEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliEmail)
            Me.columncliClientTypeOther = New Global.System.Data.DataColumn("cliClientTypeOther", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliClientTypeOther)
            Me.columncliSourceID = New Global.System.Data.DataColumn("cliSourceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliSourceID)
            Me.columncliSourceOther = New Global.System.Data.DataColumn("cliSourceOther", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliSourceOther)
            Me.columncliCreated_dt = New Global.System.Data.DataColumn("cliCreated_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliCreated_dt)
            Me.columncliNotes = New Global.System.Data.DataColumn("cliNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliNotes)
            Me.columncliClientRef = New Global.System.Data.DataColumn("cliClientRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliClientRef)
            Me.columncliClientTotalSpend = New Global.System.Data.DataColumn("cliClientTotalSpend", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliClientTotalSpend)
            Me.columncliClientTypeID = New Global.System.Data.DataColumn("cliClientTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliClientTypeID)
            Me.columncliNoMail = New Global.System.Data.DataColumn("cliNoMail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliNoMail)
            Me.columncliBusinessName = New Global.System.Data.DataColumn("cliBusinessName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliBusinessName)
            Me.columncliFaxNo = New Global.System.Data.DataColumn("cliFaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliFaxNo)
            Me.columncliAccess = New Global.System.Data.DataColumn("cliAccess", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliAccess)
            Me.columncliFilesLoc = New Global.System.Data.DataColumn("cliFilesLoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliFilesLoc)
            Me.columncliDept = New Global.System.Data.DataColumn("cliDept", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncliDept)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncliClientID}, true))
            Me.columncliClientID.AutoIncrement = true
            Me.columncliClientID.AllowDBNull = false
            Me.columncliClientID.Unique = true
            Me.columncliClientFirstName.MaxLength = 50
            Me.columncliClientLastName.MaxLength = 50
            Me.columncliAdd1.MaxLength = 80
            Me.columncliAdd2.MaxLength = 80
            Me.columncliAdd3.MaxLength = 50
            Me.columncliTown.MaxLength = 50
            Me.columncliCounty.MaxLength = 50
            Me.columncliPostCode.MaxLength = 10
            Me.columncliHomeTel.MaxLength = 30
            Me.columncliWorkTel.MaxLength = 30
            Me.columncliMobile.MaxLength = 30
            Me.columncliEmail.MaxLength = 75
            Me.columncliClientTypeOther.MaxLength = 75
            Me.columncliSourceOther.MaxLength = 80
            Me.columncliNotes.MaxLength = 536870910
            Me.columncliClientRef.MaxLength = 35
            Me.columncliBusinessName.MaxLength = 100
            Me.columncliFaxNo.MaxLength = 30
            Me.columncliAccess.MaxLength = 50
            Me.columncliFilesLoc.MaxLength = 250
            Me.columncliDept.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblClientRow() As tblClientRow
            Return CType(Me.NewRow,tblClientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClientRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblClientRowChangedEvent) Is Nothing) Then
                RaiseEvent tblClientRowChanged(Me, New tblClientRowChangeEvent(CType(e.Row,tblClientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblClientRowChangingEvent) Is Nothing) Then
                RaiseEvent tblClientRowChanging(Me, New tblClientRowChangeEvent(CType(e.Row,tblClientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblClientRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblClientRowDeleted(Me, New tblClientRowChangeEvent(CType(e.Row,tblClientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblClientRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblClientRowDeleting(Me, New tblClientRowChangeEvent(CType(e.Row,tblClientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblClientRow(ByVal row As tblClientRow)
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
            attribute2.FixedValue = "tblClientDataTable"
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
    Partial Public Class tblInvoiceDataTable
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
        
        Private columninvInvoiceSubTotal As Global.System.Data.DataColumn
        
        Private columninvVatTotal As Global.System.Data.DataColumn
        
        Private columninvInvoiceAddress As Global.System.Data.DataColumn
        
        Private columninvServicesSummary As Global.System.Data.DataColumn
        
        Private columninvInvoiceNumber As Global.System.Data.DataColumn
        
        Private columninvLastInsert As Global.System.Data.DataColumn
        
        Private columninvInvoiceSourceID As Global.System.Data.DataColumn
        
        Private columnLastInsert As Global.System.Data.DataColumn
        
        Private columninvVATValue As Global.System.Data.DataColumn
        
        Private columninvPrintDelivery As Global.System.Data.DataColumn
        
        Private columninvSeqInv As Global.System.Data.DataColumn
        
        Private columninvSeqQuo As Global.System.Data.DataColumn
        
        Private columninvInvoicePaid_dt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblInvoice"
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
        Public ReadOnly Property invInvoiceSubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invVatTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvVatTotal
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
        Public ReadOnly Property invLastInsertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvLastInsert
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceSourceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceSourceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastInsertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastInsert
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invVATValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvVATValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invPrintDeliveryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvPrintDelivery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invSeqInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvSeqInv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invSeqQuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvSeqQuo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoicePaid_dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoicePaid_dt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblInvoiceRow
            Get
                Return CType(Me.Rows(index),tblInvoiceRow)
            End Get
        End Property
        
        Public Event tblInvoiceRowChanging As tblInvoiceRowChangeEventHandler
        
        Public Event tblInvoiceRowChanged As tblInvoiceRowChangeEventHandler
        
        Public Event tblInvoiceRowDeleting As tblInvoiceRowChangeEventHandler
        
        Public Event tblInvoiceRowDeleted As tblInvoiceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblInvoiceRow(ByVal row As tblInvoiceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblInvoiceRow(ByVal parenttblClientRowBytblClienttblInvoice As tblClientRow, ByVal invInvoiceOurRef As String, ByVal invInvoiceTheirRef As String, ByVal invInvoiceCreated_dt As Date, ByVal invInvoiceSent_dt As Date, ByVal invInvoiceComments As String, ByVal invInvoiceNotes As String, ByVal invInvoiceDeliveryCharge As Decimal, ByVal parentplInvoiceTypeRowByplInvoiceTypetblInvoice As plInvoiceTypeRow, ByVal parentplPaymentTermsRowByplPaymentTermstblInvoice As plPaymentTermsRow, ByVal invInvoiceTotal As Decimal, ByVal invInvoiceSubTotal As Decimal, ByVal invVatTotal As Decimal, ByVal invInvoiceAddress As String, ByVal invServicesSummary As String, ByVal invInvoiceNumber As String, ByVal invLastInsert As Boolean, ByVal parentplInvoiceSourceRowByplInvoiceSourcetblInvoice As plInvoiceSourceRow, ByVal LastInsert As Boolean, ByVal invVATValue As Decimal, ByVal invPrintDelivery As Boolean, ByVal invSeqInv As Integer, ByVal invSeqQuo As Integer, ByVal invInvoicePaid_dt As Date) As tblInvoiceRow
            Dim rowtblInvoiceRow As tblInvoiceRow = CType(Me.NewRow,tblInvoiceRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, invInvoiceOurRef, invInvoiceTheirRef, invInvoiceCreated_dt, invInvoiceSent_dt, invInvoiceComments, invInvoiceNotes, invInvoiceDeliveryCharge, Nothing, Nothing, invInvoiceTotal, invInvoiceSubTotal, invVatTotal, invInvoiceAddress, invServicesSummary, invInvoiceNumber, invLastInsert, Nothing, LastInsert, invVATValue, invPrintDelivery, invSeqInv, invSeqQuo, invInvoicePaid_dt}
            If (Not (parenttblClientRowBytblClienttblInvoice) Is Nothing) Then
                columnValuesArray(1) = parenttblClientRowBytblClienttblInvoice(0)
            End If
            If (Not (parentplInvoiceTypeRowByplInvoiceTypetblInvoice) Is Nothing) Then
                columnValuesArray(9) = parentplInvoiceTypeRowByplInvoiceTypetblInvoice(0)
            End If
            If (Not (parentplPaymentTermsRowByplPaymentTermstblInvoice) Is Nothing) Then
                columnValuesArray(10) = parentplPaymentTermsRowByplPaymentTermstblInvoice(0)
            End If
            If (Not (parentplInvoiceSourceRowByplInvoiceSourcetblInvoice) Is Nothing) Then
                columnValuesArray(18) = parentplInvoiceSourceRowByplInvoiceSourcetblInvoice(0)
            End If
            rowtblInvoiceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblInvoiceRow)
            Return rowtblInvoiceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByinvInvoiceID(ByVal invInvoiceID As Integer) As tblInvoiceRow
            Return CType(Me.Rows.Find(New Object() {invInvoiceID}),tblInvoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblInvoiceDataTable = CType(MyBase.Clone,tblInvoiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblInvoiceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columninvInvoiceID = MyBase.Columns("invInvoiceID")
            Me.columninvClientID = MyBase.Columns("invClientID")
            Me.columninvInvoiceOurRef = MyBase.Columns("invInvoiceOurRef")
            Me.columninvInvoiceTheirRef = MyBase.Columns("invInvoiceTheirRef")
            Me.columninvInvoiceCreated_dt = MyBase.Columns("invInvoiceCreated_dt")
            Me.columninvInvoiceSent_dt = MyBase.Columns("invInvoiceSent_dt")
            Me.columninvInvoiceComments = MyBase.Columns("invInvoiceComments")
            Me.columninvInvoiceNotes = MyBase.Columns("invInvoiceNotes")
            Me.columninvInvoiceDeliveryCharge = MyBase.Columns("invInvoiceDeliveryCharge")
            Me.columninvInvoiceTypeID = MyBase.Columns("invInvoiceTypeID")
            Me.columninvInvoiceTermsID = MyBase.Columns("invInvoiceTermsID")
            Me.columninvInvoiceTotal = MyBase.Columns("invInvoiceTotal")
            Me.columninvInvoiceSubTotal = MyBase.Columns("invInvoiceSubTotal")
            Me.columninvVatTotal = MyBase.Columns("invVatTotal")
            Me.columninvInvoiceAddress = MyBase.Columns("invInvoiceAddress")
            Me.columninvServicesSummary = MyBase.Columns("invServicesSummary")
            Me.columninvInvoiceNumber = MyBase.Columns("invInvoiceNumber")
            Me.columninvLastInsert = MyBase.Columns("invLastInsert")
            Me.columninvInvoiceSourceID = MyBase.Columns("invInvoiceSourceID")
            Me.columnLastInsert = MyBase.Columns("LastInsert")
            Me.columninvVATValue = MyBase.Columns("invVATValue")
            Me.columninvPrintDelivery = MyBase.Columns("invPrintDelivery")
            Me.columninvSeqInv = MyBase.Columns("invSeqInv")
            Me.columninvSeqQuo = MyBase.Columns("invSeqQuo")
            Me.columninvInvoicePaid_dt = MyBase.Columns("invInvoicePaid_dt")
        End Sub
        
    End Class
    
End Class
