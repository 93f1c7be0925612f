Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblClientRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliNotes' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliClientRef() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliClientRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliClientRef' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliClientRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliClientTotalSpend() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliClientTotalSpendColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliClientTotalSpend' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliClientTotalSpendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliClientTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliClientTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliClientTypeID' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliClientTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliNoMail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliNoMailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliNoMail' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliNoMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliBusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliBusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliBusinessName' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliBusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliFaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliFaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliFaxNo' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliFaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliAccess() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliAccessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliAccess' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliAccessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliFilesLoc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliFilesLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliFilesLoc' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliFilesLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cliDept() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblClient.cliDeptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cliDept' in table 'tblClient' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblClient.cliDeptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plClientTypeRow() As plClientTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("plClientTypetblClient")),plClientTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("plClientTypetblClient"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plTitleRow() As plTitleRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_plTitle_tblClient")),plTitleRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_plTitle_tblClient"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plSourceRow() As plSourceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_plSource_tblClient")),plSourceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_plSource_tblClient"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliClientFirstNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliClientFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliClientFirstNameNull()
            Me(Me.tabletblClient.cliClientFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliClientLastNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliClientLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliClientLastNameNull()
            Me(Me.tabletblClient.cliClientLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliTitleIDNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliTitleIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliTitleIDNull()
            Me(Me.tabletblClient.cliTitleIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliAdd1Null() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliAdd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliAdd1Null()
            Me(Me.tabletblClient.cliAdd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliAdd2Null() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliAdd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliAdd2Null()
            Me(Me.tabletblClient.cliAdd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliAdd3Null() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliAdd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliAdd3Null()
            Me(Me.tabletblClient.cliAdd3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliTownNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliTownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliTownNull()
            Me(Me.tabletblClient.cliTownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliCountyNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliCountyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliCountyNull()
            Me(Me.tabletblClient.cliCountyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliPostCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliPostCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliPostCodeNull()
            Me(Me.tabletblClient.cliPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliHomeTelNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliHomeTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliHomeTelNull()
            Me(Me.tabletblClient.cliHomeTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliWorkTelNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliWorkTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliWorkTelNull()
            Me(Me.tabletblClient.cliWorkTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliMobileNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliMobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliMobileNull()
            Me(Me.tabletblClient.cliMobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliEmailNull()
            Me(Me.tabletblClient.cliEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliClientTypeOtherNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliClientTypeOtherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliClientTypeOtherNull()
            Me(Me.tabletblClient.cliClientTypeOtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliSourceIDNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliSourceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliSourceIDNull()
            Me(Me.tabletblClient.cliSourceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliSourceOtherNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliSourceOtherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliSourceOtherNull()
            Me(Me.tabletblClient.cliSourceOtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliCreated_dtNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliCreated_dtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliCreated_dtNull()
            Me(Me.tabletblClient.cliCreated_dtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliNotesNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliNotesNull()
            Me(Me.tabletblClient.cliNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliClientRefNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliClientRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliClientRefNull()
            Me(Me.tabletblClient.cliClientRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliClientTotalSpendNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliClientTotalSpendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliClientTotalSpendNull()
            Me(Me.tabletblClient.cliClientTotalSpendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliClientTypeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliClientTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliClientTypeIDNull()
            Me(Me.tabletblClient.cliClientTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliNoMailNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliNoMailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliNoMailNull()
            Me(Me.tabletblClient.cliNoMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliBusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliBusinessNameNull()
            Me(Me.tabletblClient.cliBusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliFaxNoNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliFaxNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliFaxNoNull()
            Me(Me.tabletblClient.cliFaxNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliAccessNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliAccessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliAccessNull()
            Me(Me.tabletblClient.cliAccessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliFilesLocNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliFilesLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliFilesLocNull()
            Me(Me.tabletblClient.cliFilesLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscliDeptNull() As Boolean
            Return Me.IsNull(Me.tabletblClient.cliDeptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcliDeptNull()
            Me(Me.tabletblClient.cliDeptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblInvoiceRows() As tblInvoiceRow()
            If (Me.Table.ChildRelations("tblClienttblInvoice") Is Nothing) Then
                Return New tblInvoiceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblClienttblInvoice")),tblInvoiceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetlnkClientMarketingRows() As lnkClientMarketingRow()
            If (Me.Table.ChildRelations("tblClientlnkClientMarketing") Is Nothing) Then
                Return New lnkClientMarketingRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblClientlnkClientMarketing")),lnkClientMarketingRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblInvoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblInvoice As tblInvoiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblInvoice = CType(Me.Table,tblInvoiceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceID() As Integer
            Get
                Return CType(Me(Me.tabletblInvoice.invInvoiceIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invClientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invClientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invClientID' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceOurRef() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoiceOurRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceOurRef' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceOurRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceTheirRef() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoiceTheirRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceTheirRef' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceTheirRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceCreated_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoiceCreated_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceCreated_dt' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceCreated_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceSent_dt() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoiceSent_dtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceSent_dt' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceSent_dtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceComments() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoiceCommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceComments' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceCommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoiceNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceNotes' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceDeliveryCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoiceDeliveryChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceDeliveryCharge' in table 'tblInvoice' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceDeliveryChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoiceTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceTypeID' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceTermsID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoiceTermsIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceTermsID' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceTermsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoiceTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceTotal' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invInvoiceSubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invInvoiceSubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invInvoiceSubTotal' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invInvoiceSubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invVatTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblInvoice.invVatTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invVatTotal' in table 'tblInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblInvoice.invVatTotalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
