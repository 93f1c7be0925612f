Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryClientMailMergeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTownNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.TownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTownNull()
            Me(Me.tableqryClientMailMerge.TownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountyNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.CountyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountyNull()
            Me(Me.tableqryClientMailMerge.CountyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.PostCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostCodeNull()
            Me(Me.tableqryClientMailMerge.PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHomeTelNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.HomeTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHomeTelNull()
            Me(Me.tableqryClientMailMerge.HomeTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkTelNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.WorkTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkTelNull()
            Me(Me.tableqryClientMailMerge.WorkTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobileNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.MobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMobileNull()
            Me(Me.tableqryClientMailMerge.MobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableqryClientMailMerge.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalSpendNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.TotalSpendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalSpendNull()
            Me(Me.tableqryClientMailMerge.TotalSpendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliSourceIDNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.cliSourceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliSourceIDNull()
            Me(Me.tableqryClientMailMerge.cliSourceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliClientTypeIDNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.cliClientTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliClientTypeIDNull()
            Me(Me.tableqryClientMailMerge.cliClientTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.BusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNameNull()
            Me(Me.tableqryClientMailMerge.BusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMarketingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMarketing As tblMarketingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMarketing = CType(Me.Table,tblMarketingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mrkMarketingID() As Integer
            Get
                Return CType(Me(Me.tabletblMarketing.mrkMarketingIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMarketing.mrkMarketingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mrkName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMarketing.mrkNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mrkName' in table 'tblMarketing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMarketing.mrkNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mrkDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblMarketing.mrkDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mrkDate' in table 'tblMarketing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMarketing.mrkDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mrkDocument() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMarketing.mrkDocumentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mrkDocument' in table 'tblMarketing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMarketing.mrkDocumentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mrkMarketingTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMarketing.mrkMarketingTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mrkMarketingTypeID' in table 'tblMarketing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMarketing.mrkMarketingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mrkEmailID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblMarketing.mrkEmailIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mrkEmailID' in table 'tblMarketing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMarketing.mrkEmailIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastInsert() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblMarketing.LastInsertColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastInsert' in table 'tblMarketing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMarketing.LastInsertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plMarketingTypeRow() As plMarketingTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("plMarketingTypetblMarketing")),plMarketingTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("plMarketingTypetblMarketing"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmrkNameNull() As Boolean
            Return Me.IsNull(Me.tabletblMarketing.mrkNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmrkNameNull()
            Me(Me.tabletblMarketing.mrkNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmrkDateNull() As Boolean
            Return Me.IsNull(Me.tabletblMarketing.mrkDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmrkDateNull()
            Me(Me.tabletblMarketing.mrkDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmrkDocumentNull() As Boolean
            Return Me.IsNull(Me.tabletblMarketing.mrkDocumentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmrkDocumentNull()
            Me(Me.tabletblMarketing.mrkDocumentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmrkMarketingTypeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblMarketing.mrkMarketingTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmrkMarketingTypeIDNull()
            Me(Me.tabletblMarketing.mrkMarketingTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmrkEmailIDNull() As Boolean
            Return Me.IsNull(Me.tabletblMarketing.mrkEmailIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmrkEmailIDNull()
            Me(Me.tabletblMarketing.mrkEmailIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastInsertNull() As Boolean
            Return Me.IsNull(Me.tabletblMarketing.LastInsertColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastInsertNull()
            Me(Me.tabletblMarketing.LastInsertColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetlnkClientMarketingRows() As lnkClientMarketingRow()
            If (Me.Table.ChildRelations("tblMarketinglnkClientMarketing") Is Nothing) Then
                Return New lnkClientMarketingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblMarketinglnkClientMarketing")),lnkClientMarketingRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class lnkClientMarketingRow
        Inherits Global.System.Data.DataRow
        
        Private tablelnkClientMarketing As lnkClientMarketingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelnkClientMarketing = CType(Me.Table,lnkClientMarketingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lnkCliMrkID() As Integer
            Get
                Return CType(Me(Me.tablelnkClientMarketing.lnkCliMrkIDColumn),Integer)
            End Get
            Set
                Me(Me.tablelnkClientMarketing.lnkCliMrkIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lnkCliMrkClientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablelnkClientMarketing.lnkCliMrkClientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lnkCliMrkClientID' in table 'lnkClientMarketing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelnkClientMarketing.lnkCliMrkClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lnkCliMrkMarkID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablelnkClientMarketing.lnkCliMrkMarkIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lnkCliMrkMarkID' in table 'lnkClientMarketing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelnkClientMarketing.lnkCliMrkMarkIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblClientRow() As tblClientRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblClientlnkClientMarketing")),tblClientRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblClientlnkClientMarketing"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMarketingRow() As tblMarketingRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMarketinglnkClientMarketing")),tblMarketingRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMarketinglnkClientMarketing"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslnkCliMrkClientIDNull() As Boolean
            Return Me.IsNull(Me.tablelnkClientMarketing.lnkCliMrkClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlnkCliMrkClientIDNull()
            Me(Me.tablelnkClientMarketing.lnkCliMrkClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslnkCliMrkMarkIDNull() As Boolean
            Return Me.IsNull(Me.tablelnkClientMarketing.lnkCliMrkMarkIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlnkCliMrkMarkIDNull()
            Me(Me.tablelnkClientMarketing.lnkCliMrkMarkIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblEmailRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblEmail As tblEmailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEmail = CType(Me.Table,tblEmailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emlEmailID() As Integer
            Get
                Return CType(Me(Me.tabletblEmail.emlEmailIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblEmail.emlEmailIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emlSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmail.emlSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emlSubject' in table 'tblEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmail.emlSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emlBody() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmail.emlBodyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emlBody' in table 'tblEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmail.emlBodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emlName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmail.emlNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emlName' in table 'tblEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmail.emlNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emlCreated_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblEmail.emlCreated_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emlCreated_dt' in table 'tblEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmail.emlCreated_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emlAttachLoc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEmail.emlAttachLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emlAttachLoc' in table 'tblEmail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEmail.emlAttachLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemlSubjectNull() As Boolean
            Return Me.IsNull(Me.tabletblEmail.emlSubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemlSubjectNull()
            Me(Me.tabletblEmail.emlSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemlBodyNull() As Boolean
            Return Me.IsNull(Me.tabletblEmail.emlBodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemlBodyNull()
            Me(Me.tabletblEmail.emlBodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemlNameNull() As Boolean
            Return Me.IsNull(Me.tabletblEmail.emlNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemlNameNull()
            Me(Me.tabletblEmail.emlNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemlCreated_dtNull() As Boolean
            Return Me.IsNull(Me.tabletblEmail.emlCreated_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemlCreated_dtNull()
            Me(Me.tabletblEmail.emlCreated_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemlAttachLocNull() As Boolean
            Return Me.IsNull(Me.tabletblEmail.emlAttachLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemlAttachLocNull()
            Me(Me.tabletblEmail.emlAttachLocColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class plMarketingTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableplMarketingType As plMarketingTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableplMarketingType = CType(Me.Table,plMarketingTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plMarketingTypeID() As Integer
            Get
                Return CType(Me(Me.tableplMarketingType.plMarketingTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableplMarketingType.plMarketingTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plMarketingTypeValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableplMarketingType.plMarketingTypeValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plMarketingTypeValue' in table 'plMarketingType' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableplMarketingType.plMarketingTypeValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plMarketingTypeOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableplMarketingType.plMarketingTypeOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plMarketingTypeOrder' in table 'plMarketingType' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableplMarketingType.plMarketingTypeOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplMarketingTypeValueNull() As Boolean
            Return Me.IsNull(Me.tableplMarketingType.plMarketingTypeValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplMarketingTypeValueNull()
            Me(Me.tableplMarketingType.plMarketingTypeValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplMarketingTypeOrderNull() As Boolean
            Return Me.IsNull(Me.tableplMarketingType.plMarketingTypeOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplMarketingTypeOrderNull()
            Me(Me.tableplMarketingType.plMarketingTypeOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblMarketingRows() As tblMarketingRow()
            If (Me.Table.ChildRelations("plMarketingTypetblMarketing") Is Nothing) Then
                Return New tblMarketingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("plMarketingTypetblMarketing")),tblMarketingRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class plInvoiceSourceRow
        Inherits Global.System.Data.DataRow
        
        Private tableplInvoiceSource As plInvoiceSourceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableplInvoiceSource = CType(Me.Table,plInvoiceSourceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plSourceID() As Integer
            Get
                Return CType(Me(Me.tableplInvoiceSource.plSourceIDColumn),Integer)
            End Get
            Set
                Me(Me.tableplInvoiceSource.plSourceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plSourceValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableplInvoiceSource.plSourceValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plSourceValue' in table 'plInvoiceSource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplInvoiceSource.plSourceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plSourceOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableplInvoiceSource.plSourceOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plSourceOrder' in table 'plInvoiceSource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplInvoiceSource.plSourceOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plSourceArchive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableplInvoiceSource.plSourceArchiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plSourceArchive' in table 'plInvoiceSource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplInvoiceSource.plSourceArchiveColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
