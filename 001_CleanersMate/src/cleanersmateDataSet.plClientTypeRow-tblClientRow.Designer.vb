Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class plClientTypeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplClientTypeValueNull()
            Me(Me.tableplClientType.plClientTypeValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplClientTypeOrderNull() As Boolean
            Return Me.IsNull(Me.tableplClientType.plClientTypeOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplClientTypeOrderNull()
            Me(Me.tableplClientType.plClientTypeOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientRows() As tblClientRow()
            If (Me.Table.ChildRelations("plClientTypetblClient") Is Nothing) Then
                Return New tblClientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("plClientTypetblClient")),tblClientRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class plPaymentTermsRow
        Inherits Global.System.Data.DataRow
        
        Private tableplPaymentTerms As plPaymentTermsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableplPaymentTerms = CType(Me.Table,plPaymentTermsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPaymentTermsID() As Integer
            Get
                Return CType(Me(Me.tableplPaymentTerms.plPaymentTermsIDColumn),Integer)
            End Get
            Set
                Me(Me.tableplPaymentTerms.plPaymentTermsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPaymentTermsValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableplPaymentTerms.plPaymentTermsValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPaymentTermsValue' in table 'plPaymentTerms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplPaymentTerms.plPaymentTermsValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPaymentTermsOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableplPaymentTerms.plPaymentTermsOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPaymentTermsOrder' in table 'plPaymentTerms' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableplPaymentTerms.plPaymentTermsOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPaymentTermsPaid() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableplPaymentTerms.plPaymentTermsPaidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPaymentTermsPaid' in table 'plPaymentTerms' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableplPaymentTerms.plPaymentTermsPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPaymentTermsValueNull() As Boolean
            Return Me.IsNull(Me.tableplPaymentTerms.plPaymentTermsValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPaymentTermsValueNull()
            Me(Me.tableplPaymentTerms.plPaymentTermsValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPaymentTermsOrderNull() As Boolean
            Return Me.IsNull(Me.tableplPaymentTerms.plPaymentTermsOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPaymentTermsOrderNull()
            Me(Me.tableplPaymentTerms.plPaymentTermsOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplPaymentTermsPaidNull() As Boolean
            Return Me.IsNull(Me.tableplPaymentTerms.plPaymentTermsPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplPaymentTermsPaidNull()
            Me(Me.tableplPaymentTerms.plPaymentTermsPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblInvoiceRows() As tblInvoiceRow()
            If (Me.Table.ChildRelations("plPaymentTermstblInvoice") Is Nothing) Then
                Return New tblInvoiceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("plPaymentTermstblInvoice")),tblInvoiceRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class plServiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableplService As plServiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableplService = CType(Me.Table,plServiceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plServiceID() As Integer
            Get
                Return CType(Me(Me.tableplService.plServiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tableplService.plServiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plServiceValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableplService.plServiceValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plServiceValue' in table 'plService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplService.plServiceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plServiceOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableplService.plServiceOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plServiceOrder' in table 'plService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplService.plServiceOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plServiceDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableplService.plServiceDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plServiceDescription' in table 'plService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplService.plServiceDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plServicePrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableplService.plServicePriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plServicePrice' in table 'plService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplService.plServicePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplServiceValueNull() As Boolean
            Return Me.IsNull(Me.tableplService.plServiceValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplServiceValueNull()
            Me(Me.tableplService.plServiceValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplServiceOrderNull() As Boolean
            Return Me.IsNull(Me.tableplService.plServiceOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplServiceOrderNull()
            Me(Me.tableplService.plServiceOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplServiceDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableplService.plServiceDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplServiceDescriptionNull()
            Me(Me.tableplService.plServiceDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplServicePriceNull() As Boolean
            Return Me.IsNull(Me.tableplService.plServicePriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplServicePriceNull()
            Me(Me.tableplService.plServicePriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblInvoiceDetailsRows() As tblInvoiceDetailsRow()
            If (Me.Table.ChildRelations("plServicetblInvoiceDetails") Is Nothing) Then
                Return New tblInvoiceDetailsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("plServicetblInvoiceDetails")),tblInvoiceDetailsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class plSourceRow
        Inherits Global.System.Data.DataRow
        
        Private tableplSource As plSourceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableplSource = CType(Me.Table,plSourceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plSourceID() As Integer
            Get
                Return CType(Me(Me.tableplSource.plSourceIDColumn),Integer)
            End Get
            Set
                Me(Me.tableplSource.plSourceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plSourceValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableplSource.plSourceValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plSourceValue' in table 'plSource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplSource.plSourceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plSourceOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableplSource.plSourceOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plSourceOrder' in table 'plSource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplSource.plSourceOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplSourceValueNull() As Boolean
            Return Me.IsNull(Me.tableplSource.plSourceValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplSourceValueNull()
            Me(Me.tableplSource.plSourceValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplSourceOrderNull() As Boolean
            Return Me.IsNull(Me.tableplSource.plSourceOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplSourceOrderNull()
            Me(Me.tableplSource.plSourceOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientRows() As tblClientRow()
            If (Me.Table.ChildRelations("FK_plSource_tblClient") Is Nothing) Then
                Return New tblClientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_plSource_tblClient")),tblClientRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class plTitleRow
        Inherits Global.System.Data.DataRow
        
        Private tableplTitle As plTitleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableplTitle = CType(Me.Table,plTitleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plTitleId() As Integer
            Get
                Return CType(Me(Me.tableplTitle.plTitleIdColumn),Integer)
            End Get
            Set
                Me(Me.tableplTitle.plTitleIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plTitleValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableplTitle.plTitleValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plTitleValue' in table 'plTitle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplTitle.plTitleValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plTitleOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableplTitle.plTitleOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plTitleOrder' in table 'plTitle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplTitle.plTitleOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplTitleValueNull() As Boolean
            Return Me.IsNull(Me.tableplTitle.plTitleValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplTitleValueNull()
            Me(Me.tableplTitle.plTitleValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplTitleOrderNull() As Boolean
            Return Me.IsNull(Me.tableplTitle.plTitleOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplTitleOrderNull()
            Me(Me.tableplTitle.plTitleOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblClientRows() As tblClientRow()
            If (Me.Table.ChildRelations("FK_plTitle_tblClient") Is Nothing) Then
                Return New tblClientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_plTitle_tblClient")),tblClientRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblClientRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblClient As tblClientDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblClient = CType(Me.Table,tblClientDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliClientID() As Integer
            Get
                Return CType(Me(Me.tabletblClient.cliClientIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblClient.cliClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliClientFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliClientFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliClientFirstName' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliClientFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliClientLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliClientLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliClientLastName' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliClientLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliTitleID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliTitleIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliTitleID' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliTitleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliAdd1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliAdd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliAdd1' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliAdd2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliAdd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliAdd2' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliAdd3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliAdd3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliAdd3' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliTown() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliTownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliTown' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliTownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliCounty() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliCountyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliCounty' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliCountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliPostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliPostCode' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliPostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliHomeTel() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliHomeTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliHomeTel' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliHomeTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliWorkTel() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliWorkTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliWorkTel' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliWorkTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliMobile' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliEmail' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliClientTypeOther() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliClientTypeOtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliClientTypeOther' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliClientTypeOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliSourceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliSourceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliSourceID' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliSourceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliSourceOther() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliSourceOtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliSourceOther' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliSourceOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliCreated_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliCreated_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliCreated_dt' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliCreated_dtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
