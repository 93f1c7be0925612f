Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class repInvoiceTotalsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property invInvoiceCreated_dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceCreated_dt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invInvoiceSourceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvInvoiceSourceID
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
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plSourceArchiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplSourceArchive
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As repInvoiceTotalsRow
            Get
                Return CType(Me.Rows(index),repInvoiceTotalsRow)
            End Get
        End Property
        
        Public Event repInvoiceTotalsRowChanging As repInvoiceTotalsRowChangeEventHandler
        
        Public Event repInvoiceTotalsRowChanged As repInvoiceTotalsRowChangeEventHandler
        
        Public Event repInvoiceTotalsRowDeleting As repInvoiceTotalsRowChangeEventHandler
        
        Public Event repInvoiceTotalsRowDeleted As repInvoiceTotalsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddrepInvoiceTotalsRow(ByVal row As repInvoiceTotalsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddrepInvoiceTotalsRow(ByVal invClientID As Integer, ByVal invInvoiceCreated_dt As Date, ByVal invInvoiceTotal As Decimal, ByVal invDay As Short, ByVal invMonth As Short, ByVal invYear As Short, ByVal invInvoiceSourceID As Integer, ByVal invInvoiceSubTotal As Decimal, ByVal invVatTotal As Decimal, ByVal Status As String, ByVal plSourceArchive As Boolean) As repInvoiceTotalsRow
            Dim rowrepInvoiceTotalsRow As repInvoiceTotalsRow = CType(Me.NewRow,repInvoiceTotalsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, invClientID, invInvoiceCreated_dt, invInvoiceTotal, invDay, invMonth, invYear, invInvoiceSourceID, invInvoiceSubTotal, invVatTotal, Status, plSourceArchive}
            rowrepInvoiceTotalsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowrepInvoiceTotalsRow)
            Return rowrepInvoiceTotalsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByinvInvoiceID(ByVal invInvoiceID As Integer) As repInvoiceTotalsRow
            Return CType(Me.Rows.Find(New Object() {invInvoiceID}),repInvoiceTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As repInvoiceTotalsDataTable = CType(MyBase.Clone,repInvoiceTotalsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New repInvoiceTotalsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columninvInvoiceID = MyBase.Columns("invInvoiceID")
            Me.columninvClientID = MyBase.Columns("invClientID")
            Me.columninvInvoiceCreated_dt = MyBase.Columns("invInvoiceCreated_dt")
            Me.columninvInvoiceTotal = MyBase.Columns("invInvoiceTotal")
            Me.columninvDay = MyBase.Columns("invDay")
            Me.columninvMonth = MyBase.Columns("invMonth")
            Me.columninvYear = MyBase.Columns("invYear")
            Me.columninvInvoiceSourceID = MyBase.Columns("invInvoiceSourceID")
            Me.columninvInvoiceSubTotal = MyBase.Columns("invInvoiceSubTotal")
            Me.columninvVatTotal = MyBase.Columns("invVatTotal")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnplSourceArchive = MyBase.Columns("plSourceArchive")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columninvInvoiceID = New Global.System.Data.DataColumn("invInvoiceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceID)
            Me.columninvClientID = New Global.System.Data.DataColumn("invClientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvClientID)
            Me.columninvInvoiceCreated_dt = New Global.System.Data.DataColumn("invInvoiceCreated_dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceCreated_dt)
            Me.columninvInvoiceTotal = New Global.System.Data.DataColumn("invInvoiceTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceTotal)
            Me.columninvDay = New Global.System.Data.DataColumn("invDay", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvDay)
            Me.columninvMonth = New Global.System.Data.DataColumn("invMonth", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvMonth)
            Me.columninvYear = New Global.System.Data.DataColumn("invYear", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvYear)
            Me.columninvInvoiceSourceID = New Global.System.Data.DataColumn("invInvoiceSourceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceSourceID)
            Me.columninvInvoiceSubTotal = New Global.System.Data.DataColumn("invInvoiceSubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvInvoiceSubTotal)
            Me.columninvVatTotal = New Global.System.Data.DataColumn("invVatTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvVatTotal)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnplSourceArchive = New Global.System.Data.DataColumn("plSourceArchive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplSourceArchive)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columninvInvoiceID}, true))
            Me.columninvInvoiceID.AutoIncrement = true
            Me.columninvInvoiceID.AllowDBNull = false
            Me.columninvInvoiceID.Unique = true
            Me.columninvDay.ReadOnly = true
            Me.columninvMonth.ReadOnly = true
            Me.columninvYear.ReadOnly = true
            Me.columnStatus.ReadOnly = true
            Me.columnStatus.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewrepInvoiceTotalsRow() As repInvoiceTotalsRow
            Return CType(Me.NewRow,repInvoiceTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New repInvoiceTotalsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(repInvoiceTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.repInvoiceTotalsRowChangedEvent) Is Nothing) Then
                RaiseEvent repInvoiceTotalsRowChanged(Me, New repInvoiceTotalsRowChangeEvent(CType(e.Row,repInvoiceTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.repInvoiceTotalsRowChangingEvent) Is Nothing) Then
                RaiseEvent repInvoiceTotalsRowChanging(Me, New repInvoiceTotalsRowChangeEvent(CType(e.Row,repInvoiceTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.repInvoiceTotalsRowDeletedEvent) Is Nothing) Then
                RaiseEvent repInvoiceTotalsRowDeleted(Me, New repInvoiceTotalsRowChangeEvent(CType(e.Row,repInvoiceTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.repInvoiceTotalsRowDeletingEvent) Is Nothing) Then
                RaiseEvent repInvoiceTotalsRowDeleting(Me, New repInvoiceTotalsRowChangeEvent(CType(e.Row,repInvoiceTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoverepInvoiceTotalsRow(ByVal row As repInvoiceTotalsRow)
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
            attribute2.FixedValue = "repInvoiceTotalsDataTable"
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
    Partial Public Class tblFranchiseDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntblFranchiseID As Global.System.Data.DataColumn
        
        Private columntblFranchiseEmail As Global.System.Data.DataColumn
        
        Private columntblFranchiseReport As Global.System.Data.DataColumn
        
        Private columntblFranchiseSubject As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblFranchise"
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
        Public ReadOnly Property tblFranchiseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblFranchiseID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblFranchiseEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblFranchiseEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblFranchiseReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblFranchiseReport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblFranchiseSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblFranchiseSubject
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblFranchiseRow
            Get
                Return CType(Me.Rows(index),tblFranchiseRow)
            End Get
        End Property
        
        Public Event tblFranchiseRowChanging As tblFranchiseRowChangeEventHandler
        
        Public Event tblFranchiseRowChanged As tblFranchiseRowChangeEventHandler
        
        Public Event tblFranchiseRowDeleting As tblFranchiseRowChangeEventHandler
        
        Public Event tblFranchiseRowDeleted As tblFranchiseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblFranchiseRow(ByVal row As tblFranchiseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblFranchiseRow(ByVal tblFranchiseEmail As String, ByVal tblFranchiseReport As Short, ByVal tblFranchiseSubject As String) As tblFranchiseRow
            Dim rowtblFranchiseRow As tblFranchiseRow = CType(Me.NewRow,tblFranchiseRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, tblFranchiseEmail, tblFranchiseReport, tblFranchiseSubject}
            rowtblFranchiseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblFranchiseRow)
            Return rowtblFranchiseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytblFranchiseID(ByVal tblFranchiseID As Integer) As tblFranchiseRow
            Return CType(Me.Rows.Find(New Object() {tblFranchiseID}),tblFranchiseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblFranchiseDataTable = CType(MyBase.Clone,tblFranchiseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblFranchiseDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntblFranchiseID = MyBase.Columns("tblFranchiseID")
            Me.columntblFranchiseEmail = MyBase.Columns("tblFranchiseEmail")
            Me.columntblFranchiseReport = MyBase.Columns("tblFranchiseReport")
            Me.columntblFranchiseSubject = MyBase.Columns("tblFranchiseSubject")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntblFranchiseID = New Global.System.Data.DataColumn("tblFranchiseID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblFranchiseID)
            Me.columntblFranchiseEmail = New Global.System.Data.DataColumn("tblFranchiseEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblFranchiseEmail)
            Me.columntblFranchiseReport = New Global.System.Data.DataColumn("tblFranchiseReport", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblFranchiseReport)
            Me.columntblFranchiseSubject = New Global.System.Data.DataColumn("tblFranchiseSubject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblFranchiseSubject)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntblFranchiseID}, true))
            Me.columntblFranchiseID.AutoIncrement = true
            Me.columntblFranchiseID.AllowDBNull = false
            Me.columntblFranchiseID.Unique = true
            Me.columntblFranchiseEmail.MaxLength = 100
            Me.columntblFranchiseSubject.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblFranchiseRow() As tblFranchiseRow
            Return CType(Me.NewRow,tblFranchiseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblFranchiseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblFranchiseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblFranchiseRowChangedEvent) Is Nothing) Then
                RaiseEvent tblFranchiseRowChanged(Me, New tblFranchiseRowChangeEvent(CType(e.Row,tblFranchiseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblFranchiseRowChangingEvent) Is Nothing) Then
                RaiseEvent tblFranchiseRowChanging(Me, New tblFranchiseRowChangeEvent(CType(e.Row,tblFranchiseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblFranchiseRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblFranchiseRowDeleted(Me, New tblFranchiseRowChangeEvent(CType(e.Row,tblFranchiseRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
