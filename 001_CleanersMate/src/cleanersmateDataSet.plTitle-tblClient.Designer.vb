Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class plTitleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event plTitleRowDeleting As plTitleRowChangeEventHandler
        
        Public Event plTitleRowDeleted As plTitleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddplTitleRow(ByVal row As plTitleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddplTitleRow(ByVal plTitleValue As String, ByVal plTitleOrder As Integer) As plTitleRow
            Dim rowplTitleRow As plTitleRow = CType(Me.NewRow,plTitleRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, plTitleValue, plTitleOrder}
            rowplTitleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowplTitleRow)
            Return rowplTitleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByplTitleId(ByVal plTitleId As Integer) As plTitleRow
            Return CType(Me.Rows.Find(New Object() {plTitleId}),plTitleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As plTitleDataTable = CType(MyBase.Clone,plTitleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New plTitleDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnplTitleId = MyBase.Columns("plTitleId")
            Me.columnplTitleValue = MyBase.Columns("plTitleValue")
            Me.columnplTitleOrder = MyBase.Columns("plTitleOrder")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnplTitleId = New Global.System.Data.DataColumn("plTitleId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplTitleId)
            Me.columnplTitleValue = New Global.System.Data.DataColumn("plTitleValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplTitleValue)
            Me.columnplTitleOrder = New Global.System.Data.DataColumn("plTitleOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplTitleOrder)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnplTitleId}, true))
            Me.columnplTitleId.AutoIncrement = true
            Me.columnplTitleId.AllowDBNull = false
            Me.columnplTitleId.Unique = true
            Me.columnplTitleValue.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewplTitleRow() As plTitleRow
            Return CType(Me.NewRow,plTitleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New plTitleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(plTitleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.plTitleRowChangedEvent) Is Nothing) Then
                RaiseEvent plTitleRowChanged(Me, New plTitleRowChangeEvent(CType(e.Row,plTitleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.plTitleRowChangingEvent) Is Nothing) Then
                RaiseEvent plTitleRowChanging(Me, New plTitleRowChangeEvent(CType(e.Row,plTitleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.plTitleRowDeletedEvent) Is Nothing) Then
                RaiseEvent plTitleRowDeleted(Me, New plTitleRowChangeEvent(CType(e.Row,plTitleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.plTitleRowDeletingEvent) Is Nothing) Then
                RaiseEvent plTitleRowDeleting(Me, New plTitleRowChangeEvent(CType(e.Row,plTitleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveplTitleRow(ByVal row As plTitleRow)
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
            attribute2.FixedValue = "plTitleDataTable"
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
    Partial Public Class tblClientDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncliClientID As Global.System.Data.DataColumn
        
        Private columncliClientFirstName As Global.System.Data.DataColumn
        
        Private columncliClientLastName As Global.System.Data.DataColumn
        
        Private columncliTitleID As Global.System.Data.DataColumn
        
        Private columncliAdd1 As Global.System.Data.DataColumn
        
        Private columncliAdd2 As Global.System.Data.DataColumn
        
        Private columncliAdd3 As Global.System.Data.DataColumn
        
        Private columncliTown As Global.System.Data.DataColumn
        
        Private columncliCounty As Global.System.Data.DataColumn
        
        Private columncliPostCode As Global.System.Data.DataColumn
        
        Private columncliHomeTel As Global.System.Data.DataColumn
        
        Private columncliWorkTel As Global.System.Data.DataColumn
        
        Private columncliMobile As Global.System.Data.DataColumn
        
        Private columncliEmail As Global.System.Data.DataColumn
        
        Private columncliClientTypeOther As Global.System.Data.DataColumn
        
        Private columncliSourceID As Global.System.Data.DataColumn
        
        Private columncliSourceOther As Global.System.Data.DataColumn
        
        Private columncliCreated_dt As Global.System.Data.DataColumn
        
        Private columncliNotes As Global.System.Data.DataColumn
        
        Private columncliClientRef As Global.System.Data.DataColumn
        
        Private columncliClientTotalSpend As Global.System.Data.DataColumn
        
        Private columncliClientTypeID As Global.System.Data.DataColumn
        
        Private columncliNoMail As Global.System.Data.DataColumn
        
        Private columncliBusinessName As Global.System.Data.DataColumn
        
        Private columncliFaxNo As Global.System.Data.DataColumn
        
        Private columncliAccess As Global.System.Data.DataColumn
        
        Private columncliFilesLoc As Global.System.Data.DataColumn
        
        Private columncliDept As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClient"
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
        Public ReadOnly Property cliClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliClientFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliClientFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliClientLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliClientLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliTitleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliTitleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliAdd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliAdd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliAdd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliAdd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncliAdd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliTownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliCountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliPostCode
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliClientTypeOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliClientTypeOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliSourceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliSourceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliSourceOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliSourceOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliCreated_dtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliCreated_dt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliClientRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliClientRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliClientTotalSpendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliClientTotalSpend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliClientTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliClientTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliNoMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliNoMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliBusinessNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliBusinessName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliFaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliFaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliAccessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliAccess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliFilesLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliFilesLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cliDeptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncliDept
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblClientRow
            Get
                Return CType(Me.Rows(index),tblClientRow)
            End Get
        End Property
        
        Public Event tblClientRowChanging As tblClientRowChangeEventHandler
        
        Public Event tblClientRowChanged As tblClientRowChangeEventHandler
        
        Public Event tblClientRowDeleting As tblClientRowChangeEventHandler
        
        Public Event tblClientRowDeleted As tblClientRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblClientRow(ByVal row As tblClientRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblClientRow(ByVal cliClientFirstName As String, ByVal cliClientLastName As String, ByVal parentplTitleRowByFK_plTitle_tblClient As plTitleRow, ByVal cliAdd1 As String, ByVal cliAdd2 As String, ByVal cliAdd3 As String, ByVal cliTown As String, ByVal cliCounty As String, ByVal cliPostCode As String, ByVal cliHomeTel As String, ByVal cliWorkTel As String, ByVal cliMobile As String, ByVal cliEmail As String, ByVal cliClientTypeOther As String, ByVal parentplSourceRowByFK_plSource_tblClient As plSourceRow, ByVal cliSourceOther As String, ByVal cliCreated_dt As Date, ByVal cliNotes As String, ByVal cliClientRef As String, ByVal cliClientTotalSpend As Decimal, ByVal parentplClientTypeRowByplClientTypetblClient As plClientTypeRow, ByVal cliNoMail As Boolean, ByVal cliBusinessName As String, ByVal cliFaxNo As String, ByVal cliAccess As String, ByVal cliFilesLoc As String, ByVal cliDept As String) As tblClientRow
            Dim rowtblClientRow As tblClientRow = CType(Me.NewRow,tblClientRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cliClientFirstName, cliClientLastName, Nothing, cliAdd1, cliAdd2, cliAdd3, cliTown, cliCounty, cliPostCode, cliHomeTel, cliWorkTel, cliMobile, cliEmail, cliClientTypeOther, Nothing, cliSourceOther, cliCreated_dt, cliNotes, cliClientRef, cliClientTotalSpend, Nothing, cliNoMail, cliBusinessName, cliFaxNo, cliAccess, cliFilesLoc, cliDept}
            If (Not (parentplTitleRowByFK_plTitle_tblClient) Is Nothing) Then
                columnValuesArray(3) = parentplTitleRowByFK_plTitle_tblClient(0)
            End If
            If (Not (parentplSourceRowByFK_plSource_tblClient) Is Nothing) Then
                columnValuesArray(15) = parentplSourceRowByFK_plSource_tblClient(0)
            End If
            If (Not (parentplClientTypeRowByplClientTypetblClient) Is Nothing) Then
                columnValuesArray(21) = parentplClientTypeRowByplClientTypetblClient(0)
            End If
            rowtblClientRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblClientRow)
            Return rowtblClientRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycliClientID(ByVal cliClientID As Integer) As tblClientRow
            Return CType(Me.Rows.Find(New Object() {cliClientID}),tblClientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblClientDataTable = CType(MyBase.Clone,tblClientDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblClientDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncliClientID = MyBase.Columns("cliClientID")
            Me.columncliClientFirstName = MyBase.Columns("cliClientFirstName")
            Me.columncliClientLastName = MyBase.Columns("cliClientLastName")
            Me.columncliTitleID = MyBase.Columns("cliTitleID")
            Me.columncliAdd1 = MyBase.Columns("cliAdd1")
            Me.columncliAdd2 = MyBase.Columns("cliAdd2")
            Me.columncliAdd3 = MyBase.Columns("cliAdd3")
            Me.columncliTown = MyBase.Columns("cliTown")
            Me.columncliCounty = MyBase.Columns("cliCounty")
            Me.columncliPostCode = MyBase.Columns("cliPostCode")
            Me.columncliHomeTel = MyBase.Columns("cliHomeTel")
            Me.columncliWorkTel = MyBase.Columns("cliWorkTel")
            Me.columncliMobile = MyBase.Columns("cliMobile")
            Me.columncliEmail = MyBase.Columns("cliEmail")
            Me.columncliClientTypeOther = MyBase.Columns("cliClientTypeOther")
            Me.columncliSourceID = MyBase.Columns("cliSourceID")
            Me.columncliSourceOther = MyBase.Columns("cliSourceOther")
            Me.columncliCreated_dt = MyBase.Columns("cliCreated_dt")
            Me.columncliNotes = MyBase.Columns("cliNotes")
            Me.columncliClientRef = MyBase.Columns("cliClientRef")
            Me.columncliClientTotalSpend = MyBase.Columns("cliClientTotalSpend")
            Me.columncliClientTypeID = MyBase.Columns("cliClientTypeID")
            Me.columncliNoMail = MyBase.Columns("cliNoMail")
            Me.columncliBusinessName = MyBase.Columns("cliBusinessName")
            Me.columncliFaxNo = MyBase.Columns("cliFaxNo")
            Me.columncliAccess = MyBase.Columns("cliAccess")
            Me.columncliFilesLoc = MyBase.Columns("cliFilesLoc")
            Me.columncliDept = MyBase.Columns("cliDept")
        End Sub
        
    End Class
    
End Class
