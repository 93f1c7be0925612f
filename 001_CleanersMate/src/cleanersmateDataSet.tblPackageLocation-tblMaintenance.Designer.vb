Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPackageLocationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "tblPackageLocationDataTable"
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
    Partial Public Class tblPackageTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnplPackageTypeID As Global.System.Data.DataColumn
        
        Private columnplPackageTypeValue As Global.System.Data.DataColumn
        
        Private columnplPackageTypeOrder As Global.System.Data.DataColumn
        
        Private columnplPackageTypeFeaturesID As Global.System.Data.DataColumn
        
        Private columnplPackageTypeDetailsLabel As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPackageType"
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
        Public ReadOnly Property plPackageTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPackageTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPackageTypeValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPackageTypeValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPackageTypeOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPackageTypeOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPackageTypeFeaturesIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPackageTypeFeaturesID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property plPackageTypeDetailsLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplPackageTypeDetailsLabel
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPackageTypeRow
            Get
                Return CType(Me.Rows(index),tblPackageTypeRow)
            End Get
        End Property
        
        Public Event tblPackageTypeRowChanging As tblPackageTypeRowChangeEventHandler
        
        Public Event tblPackageTypeRowChanged As tblPackageTypeRowChangeEventHandler
        
        Public Event tblPackageTypeRowDeleting As tblPackageTypeRowChangeEventHandler
        
        Public Event tblPackageTypeRowDeleted As tblPackageTypeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPackageTypeRow(ByVal row As tblPackageTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPackageTypeRow(ByVal plPackageTypeValue As String, ByVal plPackageTypeOrder As Integer, ByVal plPackageTypeFeaturesID As Integer, ByVal plPackageTypeDetailsLabel As String) As tblPackageTypeRow
            Dim rowtblPackageTypeRow As tblPackageTypeRow = CType(Me.NewRow,tblPackageTypeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, plPackageTypeValue, plPackageTypeOrder, plPackageTypeFeaturesID, plPackageTypeDetailsLabel}
            rowtblPackageTypeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPackageTypeRow)
            Return rowtblPackageTypeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByplPackageTypeID(ByVal plPackageTypeID As Integer) As tblPackageTypeRow
            Return CType(Me.Rows.Find(New Object() {plPackageTypeID}),tblPackageTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPackageTypeDataTable = CType(MyBase.Clone,tblPackageTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPackageTypeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnplPackageTypeID = MyBase.Columns("plPackageTypeID")
            Me.columnplPackageTypeValue = MyBase.Columns("plPackageTypeValue")
            Me.columnplPackageTypeOrder = MyBase.Columns("plPackageTypeOrder")
            Me.columnplPackageTypeFeaturesID = MyBase.Columns("plPackageTypeFeaturesID")
            Me.columnplPackageTypeDetailsLabel = MyBase.Columns("plPackageTypeDetailsLabel")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnplPackageTypeID = New Global.System.Data.DataColumn("plPackageTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageTypeID)
            Me.columnplPackageTypeValue = New Global.System.Data.DataColumn("plPackageTypeValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageTypeValue)
            Me.columnplPackageTypeOrder = New Global.System.Data.DataColumn("plPackageTypeOrder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageTypeOrder)
            Me.columnplPackageTypeFeaturesID = New Global.System.Data.DataColumn("plPackageTypeFeaturesID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageTypeFeaturesID)
            Me.columnplPackageTypeDetailsLabel = New Global.System.Data.DataColumn("plPackageTypeDetailsLabel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplPackageTypeDetailsLabel)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnplPackageTypeID}, true))
            Me.columnplPackageTypeID.AutoIncrement = true
            Me.columnplPackageTypeID.AllowDBNull = false
            Me.columnplPackageTypeID.Unique = true
            Me.columnplPackageTypeValue.AllowDBNull = false
            Me.columnplPackageTypeValue.MaxLength = 50
            Me.columnplPackageTypeFeaturesID.AllowDBNull = false
            Me.columnplPackageTypeDetailsLabel.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPackageTypeRow() As tblPackageTypeRow
            Return CType(Me.NewRow,tblPackageTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPackageTypeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPackageTypeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblPackageTypeRowChangedEvent) Is Nothing) Then
                RaiseEvent tblPackageTypeRowChanged(Me, New tblPackageTypeRowChangeEvent(CType(e.Row,tblPackageTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblPackageTypeRowChangingEvent) Is Nothing) Then
                RaiseEvent tblPackageTypeRowChanging(Me, New tblPackageTypeRowChangeEvent(CType(e.Row,tblPackageTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblPackageTypeRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblPackageTypeRowDeleted(Me, New tblPackageTypeRowChangeEvent(CType(e.Row,tblPackageTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblPackageTypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblPackageTypeRowDeleting(Me, New tblPackageTypeRowChangeEvent(CType(e.Row,tblPackageTypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPackageTypeRow(ByVal row As tblPackageTypeRow)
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
            attribute2.FixedValue = "tblPackageTypeDataTable"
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
    Partial Public Class tblMaintenanceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntblMaintenanceID As Global.System.Data.DataColumn
        
        Private columntblMaintenanceName As Global.System.Data.DataColumn
        
        Private columntblPackageTypeID As Global.System.Data.DataColumn
        
        Private columntblMaintenanceDefault As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMaintenance"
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
        Public ReadOnly Property tblMaintenanceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblMaintenanceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblMaintenanceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblMaintenanceName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblPackageTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblPackageTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblMaintenanceDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblMaintenanceDefault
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMaintenanceRow
            Get
                Return CType(Me.Rows(index),tblMaintenanceRow)
            End Get
        End Property
        
        Public Event tblMaintenanceRowChanging As tblMaintenanceRowChangeEventHandler
        
        Public Event tblMaintenanceRowChanged As tblMaintenanceRowChangeEventHandler
        
        Public Event tblMaintenanceRowDeleting As tblMaintenanceRowChangeEventHandler
        
        Public Event tblMaintenanceRowDeleted As tblMaintenanceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblMaintenanceRow(ByVal row As tblMaintenanceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblMaintenanceRow(ByVal tblMaintenanceName As String, ByVal parenttblPackageTypeRowBytblPackageType_tblMaintenance As tblPackageTypeRow, ByVal tblMaintenanceDefault As Boolean) As tblMaintenanceRow
            Dim rowtblMaintenanceRow As tblMaintenanceRow = CType(Me.NewRow,tblMaintenanceRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, tblMaintenanceName, Nothing, tblMaintenanceDefault}
            If (Not (parenttblPackageTypeRowBytblPackageType_tblMaintenance) Is Nothing) Then
                columnValuesArray(2) = parenttblPackageTypeRowBytblPackageType_tblMaintenance(0)
            End If
            rowtblMaintenanceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblMaintenanceRow)
            Return rowtblMaintenanceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytblMaintenanceID(ByVal tblMaintenanceID As Integer) As tblMaintenanceRow
            Return CType(Me.Rows.Find(New Object() {tblMaintenanceID}),tblMaintenanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMaintenanceDataTable = CType(MyBase.Clone,tblMaintenanceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMaintenanceDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntblMaintenanceID = MyBase.Columns("tblMaintenanceID")
            Me.columntblMaintenanceName = MyBase.Columns("tblMaintenanceName")
            Me.columntblPackageTypeID = MyBase.Columns("tblPackageTypeID")
            Me.columntblMaintenanceDefault = MyBase.Columns("tblMaintenanceDefault")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntblMaintenanceID = New Global.System.Data.DataColumn("tblMaintenanceID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblMaintenanceID)
            Me.columntblMaintenanceName = New Global.System.Data.DataColumn("tblMaintenanceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblMaintenanceName)
            Me.columntblPackageTypeID = New Global.System.Data.DataColumn("tblPackageTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblPackageTypeID)
            Me.columntblMaintenanceDefault = New Global.System.Data.DataColumn("tblMaintenanceDefault", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntblMaintenanceDefault)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntblMaintenanceID}, true))
            Me.columntblMaintenanceID.AutoIncrement = true
            Me.columntblMaintenanceID.AutoIncrementSeed = -1
            Me.columntblMaintenanceID.AutoIncrementStep = -1
            Me.columntblMaintenanceID.AllowDBNull = false
            Me.columntblMaintenanceID.Unique = true
            Me.columntblMaintenanceName.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblMaintenanceRow() As tblMaintenanceRow
            Return CType(Me.NewRow,tblMaintenanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMaintenanceRow(builder)
        End Function
        
    End Class
    
End Class
