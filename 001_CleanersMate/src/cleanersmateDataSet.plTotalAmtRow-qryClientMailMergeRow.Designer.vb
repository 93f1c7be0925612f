Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class plTotalAmtRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplTotalAmtValueNull() As Boolean
            Return Me.IsNull(Me.tableplTotalAmt.plTotalAmtValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplTotalAmtValueNull()
            Me(Me.tableplTotalAmt.plTotalAmtValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplTotalAmtMinValueNull() As Boolean
            Return Me.IsNull(Me.tableplTotalAmt.plTotalAmtMinValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplTotalAmtMinValueNull()
            Me(Me.tableplTotalAmt.plTotalAmtMinValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplTotalAmtMaxValueNull() As Boolean
            Return Me.IsNull(Me.tableplTotalAmt.plTotalAmtMaxValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplTotalAmtMaxValueNull()
            Me(Me.tableplTotalAmt.plTotalAmtMaxValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplTotalAmtOrderNull() As Boolean
            Return Me.IsNull(Me.tableplTotalAmt.plTotalAmtOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplTotalAmtOrderNull()
            Me(Me.tableplTotalAmt.plTotalAmtOrderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblPickListEditorRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPickListEditor As tblPickListEditorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPickListEditor = CType(Me.Table,tblPickListEditorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pckPiclistID() As Integer
            Get
                Return CType(Me(Me.tabletblPickListEditor.pckPiclistIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPickListEditor.pckPiclistIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pckPicklistDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPickListEditor.pckPicklistDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pckPicklistDesc' in table 'tblPickListEditor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPickListEditor.pckPicklistDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pckPicklistTable() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPickListEditor.pckPicklistTableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pckPicklistTable' in table 'tblPickListEditor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPickListEditor.pckPicklistTableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pckPicklistNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPickListEditor.pckPicklistNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pckPicklistNotes' in table 'tblPickListEditor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPickListEditor.pckPicklistNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pckPicklistOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPickListEditor.pckPicklistOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pckPicklistOrder' in table 'tblPickListEditor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPickListEditor.pckPicklistOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspckPicklistDescNull() As Boolean
            Return Me.IsNull(Me.tabletblPickListEditor.pckPicklistDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpckPicklistDescNull()
            Me(Me.tabletblPickListEditor.pckPicklistDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspckPicklistTableNull() As Boolean
            Return Me.IsNull(Me.tabletblPickListEditor.pckPicklistTableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpckPicklistTableNull()
            Me(Me.tabletblPickListEditor.pckPicklistTableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspckPicklistNotesNull() As Boolean
            Return Me.IsNull(Me.tabletblPickListEditor.pckPicklistNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpckPicklistNotesNull()
            Me(Me.tabletblPickListEditor.pckPicklistNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspckPicklistOrderNull() As Boolean
            Return Me.IsNull(Me.tabletblPickListEditor.pckPicklistOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpckPicklistOrderNull()
            Me(Me.tabletblPickListEditor.pckPicklistOrderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryLastInvoiceDateRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryLastInvoiceDate As qryLastInvoiceDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryLastInvoiceDate = CType(Me.Table,qryLastInvoiceDateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invClientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryLastInvoiceDate.invClientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invClientID' in table 'qryLastInvoiceDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryLastInvoiceDate.invClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastOfinvInvoiceCreated_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryLastInvoiceDate.LastOfinvInvoiceCreated_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastOfinvInvoiceCreated_dt' in table 'qryLastInvoiceDate' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryLastInvoiceDate.LastOfinvInvoiceCreated_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvClientIDNull() As Boolean
            Return Me.IsNull(Me.tableqryLastInvoiceDate.invClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvClientIDNull()
            Me(Me.tableqryLastInvoiceDate.invClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastOfinvInvoiceCreated_dtNull() As Boolean
            Return Me.IsNull(Me.tableqryLastInvoiceDate.LastOfinvInvoiceCreated_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastOfinvInvoiceCreated_dtNull()
            Me(Me.tableqryLastInvoiceDate.LastOfinvInvoiceCreated_dtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryClientServicesRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryClientServices As qryClientServicesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryClientServices = CType(Me.Table,qryClientServicesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invClientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryClientServices.invClientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invClientID' in table 'qryClientServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientServices.invClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property detDetailsServiceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryClientServices.detDetailsServiceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detDetailsServiceID' in table 'qryClientServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientServices.detDetailsServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinvClientIDNull() As Boolean
            Return Me.IsNull(Me.tableqryClientServices.invClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinvClientIDNull()
            Me(Me.tableqryClientServices.invClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsServiceIDNull() As Boolean
            Return Me.IsNull(Me.tableqryClientServices.detDetailsServiceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsServiceIDNull()
            Me(Me.tableqryClientServices.detDetailsServiceIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryClientMailMergeRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryClientMailMerge As qryClientMailMergeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryClientMailMerge = CType(Me.Table,qryClientMailMergeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As Integer
            Get
                Return CType(Me(Me.tableqryClientMailMerge.ClientIDColumn),Integer)
            End Get
            Set
                Me(Me.tableqryClientMailMerge.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.ClientRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientRef' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.ClientRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstInitial() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.FirstInitialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstInitial' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.FirstInitialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastName' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.Address3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address3' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.Address3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Town() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.TownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Town' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.TownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property County() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.CountyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'County' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.CountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostCode' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.PostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HomeTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.HomeTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HomeTel' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.HomeTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.WorkTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkTel' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.WorkTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.MobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mobile' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.MobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalSpend() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.TotalSpendColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSpend' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.TotalSpendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliSourceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.cliSourceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliSourceID' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.cliSourceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliClientTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.cliClientTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliClientTypeID' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.cliClientTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryClientMailMerge.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'qryClientMailMerge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientMailMerge.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientRefNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.ClientRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientRefNull()
            Me(Me.tableqryClientMailMerge.ClientRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableqryClientMailMerge.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.FirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstNameNull()
            Me(Me.tableqryClientMailMerge.FirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstInitialNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.FirstInitialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstInitialNull()
            Me(Me.tableqryClientMailMerge.FirstInitialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastNameNull() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.LastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastNameNull()
            Me(Me.tableqryClientMailMerge.LastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1Null()
            Me(Me.tableqryClientMailMerge.Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2Null()
            Me(Me.tableqryClientMailMerge.Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress3Null() As Boolean
            Return Me.IsNull(Me.tableqryClientMailMerge.Address3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress3Null()
            Me(Me.tableqryClientMailMerge.Address3Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
