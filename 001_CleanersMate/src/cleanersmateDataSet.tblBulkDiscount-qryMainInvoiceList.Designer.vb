Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblBulkDiscountDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event tblBulkDiscountRowDeleting As tblBulkDiscountRowChangeEventHandler
        
        Public Event tblBulkDiscountRowDeleted As tblBulkDiscountRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblBulkDiscountRow(ByVal row As tblBulkDiscountRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblBulkDiscountRow(ByVal tblBulkDiscountName As String, ByVal tblBulkDiscountMore As Integer, ByVal tblBulkDiscountLess As Integer, ByVal tblBulkDiscountAmt As Double, ByVal parenttblPackageTypeRowBytblPackageType_tblBulkDiscount As tblPackageTypeRow, ByVal tblBulkDiscountArchive As Boolean) As tblBulkDiscountRow
            Dim rowtblBulkDiscountRow As tblBulkDiscountRow = CType(Me.NewRow,tblBulkDiscountRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, tblBulkDiscountName, tblBulkDiscountMore, tblBulkDiscountLess, tblBulkDiscountAmt, Nothing, tblBulkDiscountArchive}
            If (Not (parenttblPackageTypeRowBytblPackageType_tblBulkDiscount) Is Nothing) Then
                columnValuesArray(5) = parenttblPackageTypeRowBytblPackageType_tblBulkDiscount(0)
            End If
            rowtblBulkDiscountRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblBulkDiscountRow)
            Return rowtblBulkDiscountRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytblBulkDiscountID(ByVal tblBulkDiscountID As Integer) As tblBulkDiscountRow
            Return CType(Me.Rows.Find(New Object() {tblBulkDiscountID}),tblBulkDiscountRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBulkDiscountDataTable = CType(MyBase.Clone,tblBulkDiscountDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBulkDiscountDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntblBulkDiscountID = MyBase.Columns("tblBulkDiscountID")
            Me.columntblBulkDiscountName = MyBase.Columns("tblBulkDiscountName")
            Me.columntblBulkDiscountMore = MyBase.Columns("tblBulkDiscountMore")
            Me.columntblBulkDiscountLess = MyBase.Columns("tblBulkDiscountLess")
            Me.columntblBulkDiscountAmt = MyBase.Columns("tblBulkDiscountAmt")
            Me.columntblBulkDiscountTypeID = MyBase.Columns("tblBulkDiscountTypeID")
            Me.columntblBulkDiscountArchive = MyBase.Columns("tblBulkDiscountArchive")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntblBulkDiscountID = New Global.System.Data.DataColumn("tblBulkDiscountID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblBulkDiscountID)
            Me.columntblBulkDiscountName = New Global.System.Data.DataColumn("tblBulkDiscountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblBulkDiscountName)
            Me.columntblBulkDiscountMore = New Global.System.Data.DataColumn("tblBulkDiscountMore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblBulkDiscountMore)
            Me.columntblBulkDiscountLess = New Global.System.Data.DataColumn("tblBulkDiscountLess", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblBulkDiscountLess)
            Me.columntblBulkDiscountAmt = New Global.System.Data.DataColumn("tblBulkDiscountAmt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblBulkDiscountAmt)
            Me.columntblBulkDiscountTypeID = New Global.System.Data.DataColumn("tblBulkDiscountTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblBulkDiscountTypeID)
            Me.columntblBulkDiscountArchive = New Global.System.Data.DataColumn("tblBulkDiscountArchive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblBulkDiscountArchive)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntblBulkDiscountID}, true))
            Me.columntblBulkDiscountID.AutoIncrement = true
            Me.columntblBulkDiscountID.AllowDBNull = false
            Me.columntblBulkDiscountID.Unique = true
            Me.columntblBulkDiscountName.AllowDBNull = false
            Me.columntblBulkDiscountName.MaxLength = 100
            Me.columntblBulkDiscountMore.DefaultValue = CType(0,Integer)
            Me.columntblBulkDiscountLess.DefaultValue = CType(0,Integer)
            Me.columntblBulkDiscountAmt.DefaultValue = CType(0,Double)
            Me.columntblBulkDiscountTypeID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblBulkDiscountRow() As tblBulkDiscountRow
            Return CType(Me.NewRow,tblBulkDiscountRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBulkDiscountRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBulkDiscountRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblBulkDiscountRowChanged(Me, New tblBulkDiscountRowChangeEvent(CType(e.Row,tblBulkDiscountRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblBulkDiscountRowChanging(Me, New tblBulkDiscountRowChangeEvent(CType(e.Row,tblBulkDiscountRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblBulkDiscountRowDeleted(Me, New tblBulkDiscountRowChangeEvent(CType(e.Row,tblBulkDiscountRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblBulkDiscountRowDeleting(Me, New tblBulkDiscountRowChangeEvent(CType(e.Row,tblBulkDiscountRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblBulkDiscountRow(ByVal row As tblBulkDiscountRow)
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
            attribute2.FixedValue = "tblBulkDiscountDataTable"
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
    Partial Public Class qryMainInvoiceListDataTable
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
        
        Private columninvPrintDelivery As Global.System.Data.DataColumn
        
        Private columninvSeqInv As Global.System.Data.DataColumn
        
        Private columninvSeqQuo As Global.System.Data.DataColumn
        
        Private columninvInvoicePaid_dt As Global.System.Data.DataColumn
        
        Private columncliHomeTel As Global.System.Data.DataColumn
        
        Private columncliWorkTel As Global.System.Data.DataColumn
        
        Private columncliMobile As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryMainInvoiceList"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliHomeTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliHomeTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliWorkTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliWorkTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliMobile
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryMainInvoiceListRow
            Get
                Return CType(Me.Rows(index),qryMainInvoiceListRow)
            End Get
        End Property
        
        Public Event qryMainInvoiceListRowChanging As qryMainInvoiceListRowChangeEventHandler
        
        Public Event qryMainInvoiceListRowChanged As qryMainInvoiceListRowChangeEventHandler
        
        Public Event qryMainInvoiceListRowDeleting As qryMainInvoiceListRowChangeEventHandler
        
        Public Event qryMainInvoiceListRowDeleted As qryMainInvoiceListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryMainInvoiceListRow(ByVal row As qryMainInvoiceListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryMainInvoiceListRow(ByVal invClientID As Integer, ByVal invInvoiceOurRef As String, ByVal invInvoiceTheirRef As String, ByVal invInvoiceCreated_dt As Date, ByVal invInvoiceSent_dt As Date, ByVal invInvoiceComments As String, ByVal invInvoiceNotes As String, ByVal invInvoiceDeliveryCharge As Decimal, ByVal invInvoiceTypeID As Integer, ByVal invInvoiceTermsID As Integer, ByVal invInvoiceTotal As Decimal, ByVal invVatTotal As Decimal, ByVal invInvoiceSubTotal As Decimal, ByVal invInvoiceAddress As String, ByVal invServicesSummary As String, ByVal invInvoiceNumber As String, ByVal LastInsert As Boolean, ByVal invInvoiceSourceID As Integer, ByVal invVATValue As Decimal, ByVal invPrintDelivery As Boolean, ByVal invSeqInv As Integer, ByVal invSeqQuo As Integer, ByVal invInvoicePaid_dt As Date, ByVal cliHomeTel As String, ByVal cliWorkTel As String, ByVal cliMobile As String) As qryMainInvoiceListRow
            Dim rowqryMainInvoiceListRow As qryMainInvoiceListRow = CType(Me.NewRow,qryMainInvoiceListRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, invClientID, invInvoiceOurRef, invInvoiceTheirRef, invInvoiceCreated_dt, invInvoiceSent_dt, invInvoiceComments, invInvoiceNotes, invInvoiceDeliveryCharge, invInvoiceTypeID, invInvoiceTermsID, invInvoiceTotal, invVatTotal, invInvoiceSubTotal, invInvoiceAddress, invServicesSummary, invInvoiceNumber, LastInsert, invInvoiceSourceID, invVATValue, invPrintDelivery, invSeqInv, invSeqQuo, invInvoicePaid_dt, cliHomeTel, cliWorkTel, cliMobile}
            rowqryMainInvoiceListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryMainInvoiceListRow)
            Return rowqryMainInvoiceListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryMainInvoiceListDataTable = CType(MyBase.Clone,qryMainInvoiceListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryMainInvoiceListDataTable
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
            Me.columninvVatTotal = MyBase.Columns("invVatTotal")
            Me.columninvInvoiceSubTotal = MyBase.Columns("invInvoiceSubTotal")
            Me.columninvInvoiceAddress = MyBase.Columns("invInvoiceAddress")
            Me.columninvServicesSummary = MyBase.Columns("invServicesSummary")
            Me.columninvInvoiceNumber = MyBase.Columns("invInvoiceNumber")
            Me.columnLastInsert = MyBase.Columns("LastInsert")
            Me.columninvInvoiceSourceID = MyBase.Columns("invInvoiceSourceID")
            Me.columninvVATValue = MyBase.Columns("invVATValue")
            Me.columninvPrintDelivery = MyBase.Columns("invPrintDelivery")
            Me.columninvSeqInv = MyBase.Columns("invSeqInv")
            Me.columninvSeqQuo = MyBase.Columns("invSeqQuo")
            Me.columninvInvoicePaid_dt = MyBase.Columns("invInvoicePaid_dt")
            Me.columncliHomeTel = MyBase.Columns("cliHomeTel")
            Me.columncliWorkTel = MyBase.Columns("cliWorkTel")
            Me.columncliMobile = MyBase.Columns("cliMobile")
        End Sub
        
    End Class
    
End Class
