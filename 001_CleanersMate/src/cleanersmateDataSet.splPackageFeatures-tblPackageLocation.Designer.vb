Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class splPackageFeaturesDataTable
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
        Public ReadOnly Property plPackageFeaturesIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPackageFeaturesID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPackageFeaturesValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPackageFeaturesValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPackageFeaturesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPackageFeatures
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As splPackageFeaturesRow
            Get
                Return CType(Me.Rows(index),splPackageFeaturesRow)
            End Get
        End Property
        
        Public Event splPackageFeaturesRowChanging As splPackageFeaturesRowChangeEventHandler
        
        Public Event splPackageFeaturesRowChanged As splPackageFeaturesRowChangeEventHandler
        
        Public Event splPackageFeaturesRowDeleting As splPackageFeaturesRowChangeEventHandler
        
        Public Event splPackageFeaturesRowDeleted As splPackageFeaturesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsplPackageFeaturesRow(ByVal row As splPackageFeaturesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsplPackageFeaturesRow(ByVal plPackageFeaturesValue As String, ByVal plPackageFeatures As Short) As splPackageFeaturesRow
            Dim rowsplPackageFeaturesRow As splPackageFeaturesRow = CType(Me.NewRow,splPackageFeaturesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, plPackageFeaturesValue, plPackageFeatures}
            rowsplPackageFeaturesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsplPackageFeaturesRow)
            Return rowsplPackageFeaturesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByplPackageFeaturesID(ByVal plPackageFeaturesID As Integer) As splPackageFeaturesRow
            Return CType(Me.Rows.Find(New Object() {plPackageFeaturesID}),splPackageFeaturesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As splPackageFeaturesDataTable = CType(MyBase.Clone,splPackageFeaturesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New splPackageFeaturesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnplPackageFeaturesID = MyBase.Columns("plPackageFeaturesID")
            Me.columnplPackageFeaturesValue = MyBase.Columns("plPackageFeaturesValue")
            Me.columnplPackageFeatures = MyBase.Columns("plPackageFeatures")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnplPackageFeaturesID = New Global.System.Data.DataColumn("plPackageFeaturesID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageFeaturesID)
            Me.columnplPackageFeaturesValue = New Global.System.Data.DataColumn("plPackageFeaturesValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageFeaturesValue)
            Me.columnplPackageFeatures = New Global.System.Data.DataColumn("plPackageFeatures", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageFeatures)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnplPackageFeaturesID}, true))
            Me.columnplPackageFeaturesID.AutoIncrement = true
            Me.columnplPackageFeaturesID.AllowDBNull = false
            Me.columnplPackageFeaturesID.Unique = true
            Me.columnplPackageFeaturesValue.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsplPackageFeaturesRow() As splPackageFeaturesRow
            Return CType(Me.NewRow,splPackageFeaturesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New splPackageFeaturesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(splPackageFeaturesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.splPackageFeaturesRowChangedEvent) Is Nothing) Then
                RaiseEvent splPackageFeaturesRowChanged(Me, New splPackageFeaturesRowChangeEvent(CType(e.Row,splPackageFeaturesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.splPackageFeaturesRowChangingEvent) Is Nothing) Then
                RaiseEvent splPackageFeaturesRowChanging(Me, New splPackageFeaturesRowChangeEvent(CType(e.Row,splPackageFeaturesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.splPackageFeaturesRowDeletedEvent) Is Nothing) Then
                RaiseEvent splPackageFeaturesRowDeleted(Me, New splPackageFeaturesRowChangeEvent(CType(e.Row,splPackageFeaturesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.splPackageFeaturesRowDeletingEvent) Is Nothing) Then
                RaiseEvent splPackageFeaturesRowDeleting(Me, New splPackageFeaturesRowChangeEvent(CType(e.Row,splPackageFeaturesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesplPackageFeaturesRow(ByVal row As splPackageFeaturesRow)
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
            attribute2.FixedValue = "splPackageFeaturesDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblPackageLocationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnplPackageLocationID As Global.System.Data.DataColumn
        
        Private columnplPackageLocationValue As Global.System.Data.DataColumn
        
        Private columnplPackageLocationOrder As Global.System.Data.DataColumn
        
        Private columnplPackageLocationTypeID As Global.System.Data.DataColumn
        
        Private columnplPackageLocationPcnt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPackageLocation"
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
        Public ReadOnly Property plPackageLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPackageLocationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPackageLocationValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPackageLocationValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPackageLocationOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPackageLocationOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPackageLocationTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPackageLocationTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPackageLocationPcntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPackageLocationPcnt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPackageLocationRow
            Get
                Return CType(Me.Rows(index),tblPackageLocationRow)
            End Get
        End Property
        
        Public Event tblPackageLocationRowChanging As tblPackageLocationRowChangeEventHandler
        
        Public Event tblPackageLocationRowChanged As tblPackageLocationRowChangeEventHandler
        
        Public Event tblPackageLocationRowDeleting As tblPackageLocationRowChangeEventHandler
        
        Public Event tblPackageLocationRowDeleted As tblPackageLocationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPackageLocationRow(ByVal row As tblPackageLocationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPackageLocationRow(ByVal plPackageLocationValue As String, ByVal plPackageLocationOrder As Integer, ByVal parenttblPackageTypeRowBytblPackageType_tblPackageLocation As tblPackageTypeRow, ByVal plPackageLocationPcnt As Double) As tblPackageLocationRow
            Dim rowtblPackageLocationRow As tblPackageLocationRow = CType(Me.NewRow,tblPackageLocationRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, plPackageLocationValue, plPackageLocationOrder, Nothing, plPackageLocationPcnt}
            If (Not (parenttblPackageTypeRowBytblPackageType_tblPackageLocation) Is Nothing) Then
                columnValuesArray(3) = parenttblPackageTypeRowBytblPackageType_tblPackageLocation(0)
            End If
            rowtblPackageLocationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPackageLocationRow)
            Return rowtblPackageLocationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByplPackageLocationID(ByVal plPackageLocationID As Integer) As tblPackageLocationRow
            Return CType(Me.Rows.Find(New Object() {plPackageLocationID}),tblPackageLocationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPackageLocationDataTable = CType(MyBase.Clone,tblPackageLocationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPackageLocationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnplPackageLocationID = MyBase.Columns("plPackageLocationID")
            Me.columnplPackageLocationValue = MyBase.Columns("plPackageLocationValue")
            Me.columnplPackageLocationOrder = MyBase.Columns("plPackageLocationOrder")
            Me.columnplPackageLocationTypeID = MyBase.Columns("plPackageLocationTypeID")
            Me.columnplPackageLocationPcnt = MyBase.Columns("plPackageLocationPcnt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnplPackageLocationID = New Global.System.Data.DataColumn("plPackageLocationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageLocationID)
            Me.columnplPackageLocationValue = New Global.System.Data.DataColumn("plPackageLocationValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageLocationValue)
            Me.columnplPackageLocationOrder = New Global.System.Data.DataColumn("plPackageLocationOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageLocationOrder)
            Me.columnplPackageLocationTypeID = New Global.System.Data.DataColumn("plPackageLocationTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageLocationTypeID)
            Me.columnplPackageLocationPcnt = New Global.System.Data.DataColumn("plPackageLocationPcnt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageLocationPcnt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnplPackageLocationID}, true))
            Me.columnplPackageLocationID.AutoIncrement = true
            Me.columnplPackageLocationID.AllowDBNull = false
            Me.columnplPackageLocationID.Unique = true
            Me.columnplPackageLocationValue.MaxLength = 50
            Me.columnplPackageLocationPcnt.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPackageLocationRow() As tblPackageLocationRow
            Return CType(Me.NewRow,tblPackageLocationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPackageLocationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPackageLocationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPackageLocationRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPackageLocationRowChanged(Me, New tblPackageLocationRowChangeEvent(CType(e.Row,tblPackageLocationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPackageLocationRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPackageLocationRowChanging(Me, New tblPackageLocationRowChangeEvent(CType(e.Row,tblPackageLocationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPackageLocationRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPackageLocationRowDeleted(Me, New tblPackageLocationRowChangeEvent(CType(e.Row,tblPackageLocationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPackageLocationRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPackageLocationRowDeleting(Me, New tblPackageLocationRowChangeEvent(CType(e.Row,tblPackageLocationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPackageLocationRow(ByVal row As tblPackageLocationRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
