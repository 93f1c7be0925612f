Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblInvoiceDetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsServiceDescNull()
            Me(Me.tabletblInvoiceDetails.detDetailsServiceDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsServicePriceNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoiceDetails.detDetailsServicePriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsServicePriceNull()
            Me(Me.tabletblInvoiceDetails.detDetailsServicePriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsQuantityNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoiceDetails.detDetailsQuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsQuantityNull()
            Me(Me.tabletblInvoiceDetails.detDetailsQuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetVatNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoiceDetails.detVatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetVatNull()
            Me(Me.tabletblInvoiceDetails.detVatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsVATNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoiceDetails.detDetailsVATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsVATNull()
            Me(Me.tabletblInvoiceDetails.detDetailsVATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsTotalNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoiceDetails.detDetailsTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsTotalNull()
            Me(Me.tabletblInvoiceDetails.detDetailsTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdetDetailsVATValueNull() As Boolean
            Return Me.IsNull(Me.tabletblInvoiceDetails.detDetailsVATValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdetDetailsVATValueNull()
            Me(Me.tabletblInvoiceDetails.detDetailsVATValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class plInvoiceTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableplInvoiceType As plInvoiceTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableplInvoiceType = CType(Me.Table,plInvoiceTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plInvoiceTypeID() As Integer
            Get
                Return CType(Me(Me.tableplInvoiceType.plInvoiceTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableplInvoiceType.plInvoiceTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plInvoiceTypeValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableplInvoiceType.plInvoiceTypeValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plInvoiceTypeValue' in table 'plInvoiceType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplInvoiceType.plInvoiceTypeValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plInvoiceTypeOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableplInvoiceType.plInvoiceTypeOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plInvoiceTypeOrder' in table 'plInvoiceType' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableplInvoiceType.plInvoiceTypeOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplInvoiceTypeValueNull() As Boolean
            Return Me.IsNull(Me.tableplInvoiceType.plInvoiceTypeValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplInvoiceTypeValueNull()
            Me(Me.tableplInvoiceType.plInvoiceTypeValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplInvoiceTypeOrderNull() As Boolean
            Return Me.IsNull(Me.tableplInvoiceType.plInvoiceTypeOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplInvoiceTypeOrderNull()
            Me(Me.tableplInvoiceType.plInvoiceTypeOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblInvoiceRows() As tblInvoiceRow()
            If (Me.Table.ChildRelations("plInvoiceTypetblInvoice") Is Nothing) Then
                Return New tblInvoiceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("plInvoiceTypetblInvoice")),tblInvoiceRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qrySearchResultsRow
        Inherits Global.System.Data.DataRow
        
        Private tableqrySearchResults As qrySearchResultsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqrySearchResults = CType(Me.Table,qrySearchResultsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliClientID() As Integer
            Get
                Return CType(Me(Me.tableqrySearchResults.cliClientIDColumn),Integer)
            End Get
            Set
                Me(Me.tableqrySearchResults.cliClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plClientTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqrySearchResults.plClientTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plClientTypeID' in table 'qrySearchResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySearchResults.plClientTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySearchResults.ReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reference' in table 'qrySearchResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySearchResults.ReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Last_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySearchResults.Last_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last Name' in table 'qrySearchResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySearchResults.Last_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property First_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySearchResults.First_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'First Name' in table 'qrySearchResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySearchResults.First_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySearchResults.Address_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address 1' in table 'qrySearchResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySearchResults.Address_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySearchResults.Address_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address 2' in table 'qrySearchResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySearchResults.Address_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Town() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySearchResults.TownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Town' in table 'qrySearchResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySearchResults.TownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySearchResults.PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostCode' in table 'qrySearchResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySearchResults.PostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySearchResults.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'qrySearchResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySearchResults.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Home_Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySearchResults.Home_TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Home Tel' in table 'qrySearchResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySearchResults.Home_TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Work_Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySearchResults.Work_TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Work Tel' in table 'qrySearchResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySearchResults.Work_TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySearchResults.MobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mobile' in table 'qrySearchResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySearchResults.MobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliCreated_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqrySearchResults.cliCreated_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliCreated_dt' in table 'qrySearchResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySearchResults.cliCreated_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplClientTypeIDNull() As Boolean
            Return Me.IsNull(Me.tableqrySearchResults.plClientTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplClientTypeIDNull()
            Me(Me.tableqrySearchResults.plClientTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferenceNull() As Boolean
            Return Me.IsNull(Me.tableqrySearchResults.ReferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferenceNull()
            Me(Me.tableqrySearchResults.ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLast_NameNull() As Boolean
            Return Me.IsNull(Me.tableqrySearchResults.Last_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLast_NameNull()
            Me(Me.tableqrySearchResults.Last_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirst_NameNull() As Boolean
            Return Me.IsNull(Me.tableqrySearchResults.First_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirst_NameNull()
            Me(Me.tableqrySearchResults.First_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_1Null() As Boolean
            Return Me.IsNull(Me.tableqrySearchResults.Address_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_1Null()
            Me(Me.tableqrySearchResults.Address_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress_2Null() As Boolean
            Return Me.IsNull(Me.tableqrySearchResults.Address_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress_2Null()
            Me(Me.tableqrySearchResults.Address_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTownNull() As Boolean
            Return Me.IsNull(Me.tableqrySearchResults.TownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTownNull()
            Me(Me.tableqrySearchResults.TownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableqrySearchResults.PostCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostCodeNull()
            Me(Me.tableqrySearchResults.PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableqrySearchResults.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableqrySearchResults.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHome_TelNull() As Boolean
            Return Me.IsNull(Me.tableqrySearchResults.Home_TelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHome_TelNull()
            Me(Me.tableqrySearchResults.Home_TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWork_TelNull() As Boolean
            Return Me.IsNull(Me.tableqrySearchResults.Work_TelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWork_TelNull()
            Me(Me.tableqrySearchResults.Work_TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobileNull() As Boolean
            Return Me.IsNull(Me.tableqrySearchResults.MobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMobileNull()
            Me(Me.tableqrySearchResults.MobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliCreated_dtNull() As Boolean
            Return Me.IsNull(Me.tableqrySearchResults.cliCreated_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliCreated_dtNull()
            Me(Me.tableqrySearchResults.cliCreated_dtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryInvoiceReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryInvoiceReport As qryInvoiceReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryInvoiceReport = CType(Me.Table,qryInvoiceReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceID() As Integer
            Get
                Return CType(Me(Me.tableqryInvoiceReport.invInvoiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invClientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invClientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invClientID' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceOurRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoiceOurRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceOurRef' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceOurRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceTheirRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoiceTheirRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceTheirRef' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceTheirRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceCreated_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoiceCreated_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceCreated_dt' in table 'qryInvoiceReport' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceCreated_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceSent_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoiceSent_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceSent_dt' in table 'qryInvoiceReport' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceSent_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceComments() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoiceCommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceComments' in table 'qryInvoiceReport' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceCommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoiceNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceNotes' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceDeliveryCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoiceDeliveryChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceDeliveryCharge' in table 'qryInvoiceReport' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceDeliveryChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoiceTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceTypeID' in table 'qryInvoiceReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceTermsID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryInvoiceReport.invInvoiceTermsIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceTermsID' in table 'qryInvoiceReport' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableqryInvoiceReport.invInvoiceTermsIDColumn) = value
            End Set
        End Property
    End Class
    
End Class
