Option Strict Off
Option Explicit On

Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblFranchiseRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstblFranchiseReportNull() As Boolean
            Return Me.IsNull(Me.tabletblFranchise.tblFranchiseReportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettblFranchiseReportNull()
            Me(Me.tabletblFranchise.tblFranchiseReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstblFranchiseSubjectNull() As Boolean
            Return Me.IsNull(Me.tabletblFranchise.tblFranchiseSubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettblFranchiseSubjectNull()
            Me(Me.tabletblFranchise.tblFranchiseSubjectColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblAppointmentRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblAppointment As tblAppointmentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblAppointment = CType(Me.Table,tblAppointmentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appAppointmentID() As Integer
            Get
                Return CType(Me(Me.tabletblAppointment.appAppointmentIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblAppointment.appAppointmentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAppointment.appSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appSubject' in table 'tblAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppointment.appSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAppointment.appLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appLocation' in table 'tblAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppointment.appLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblAppointment.appStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appStartDate' in table 'tblAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppointment.appStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblAppointment.appEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appEndDate' in table 'tblAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppointment.appEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAppointment.appDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appDescription' in table 'tblAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppointment.appDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appAllDay() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblAppointment.appAllDayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appAllDay' in table 'tblAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppointment.appAllDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appLabel() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblAppointment.appLabelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appLabel' in table 'tblAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppointment.appLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appStatus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblAppointment.appStatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appStatus' in table 'tblAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppointment.appStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appReminderInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAppointment.appReminderInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appReminderInfo' in table 'tblAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppointment.appReminderInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appRecurrenceInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblAppointment.appRecurrenceInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appRecurrenceInfo' in table 'tblAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppointment.appRecurrenceInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appClientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblAppointment.appClientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appClientID' in table 'tblAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppointment.appClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appInvoiceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblAppointment.appInvoiceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appInvoiceID' in table 'tblAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppointment.appInvoiceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblAppointment.appTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appType' in table 'tblAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppointment.appTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property appResourceID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblAppointment.appResourceIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appResourceID' in table 'tblAppointment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblAppointment.appResourceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappSubjectNull() As Boolean
            Return Me.IsNull(Me.tabletblAppointment.appSubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappSubjectNull()
            Me(Me.tabletblAppointment.appSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappLocationNull() As Boolean
            Return Me.IsNull(Me.tabletblAppointment.appLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappLocationNull()
            Me(Me.tabletblAppointment.appLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappStartDateNull() As Boolean
            Return Me.IsNull(Me.tabletblAppointment.appStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappStartDateNull()
            Me(Me.tabletblAppointment.appStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappEndDateNull() As Boolean
            Return Me.IsNull(Me.tabletblAppointment.appEndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappEndDateNull()
            Me(Me.tabletblAppointment.appEndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblAppointment.appDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappDescriptionNull()
            Me(Me.tabletblAppointment.appDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappAllDayNull() As Boolean
            Return Me.IsNull(Me.tabletblAppointment.appAllDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappAllDayNull()
            Me(Me.tabletblAppointment.appAllDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappLabelNull() As Boolean
            Return Me.IsNull(Me.tabletblAppointment.appLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappLabelNull()
            Me(Me.tabletblAppointment.appLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappStatusNull() As Boolean
            Return Me.IsNull(Me.tabletblAppointment.appStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappStatusNull()
            Me(Me.tabletblAppointment.appStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappReminderInfoNull() As Boolean
            Return Me.IsNull(Me.tabletblAppointment.appReminderInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappReminderInfoNull()
            Me(Me.tabletblAppointment.appReminderInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappRecurrenceInfoNull() As Boolean
            Return Me.IsNull(Me.tabletblAppointment.appRecurrenceInfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappRecurrenceInfoNull()
            Me(Me.tabletblAppointment.appRecurrenceInfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappClientIDNull() As Boolean
            Return Me.IsNull(Me.tabletblAppointment.appClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappClientIDNull()
            Me(Me.tabletblAppointment.appClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappInvoiceIDNull() As Boolean
            Return Me.IsNull(Me.tabletblAppointment.appInvoiceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappInvoiceIDNull()
            Me(Me.tabletblAppointment.appInvoiceIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappTypeNull() As Boolean
            Return Me.IsNull(Me.tabletblAppointment.appTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappTypeNull()
            Me(Me.tabletblAppointment.appTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsappResourceIDNull() As Boolean
            Return Me.IsNull(Me.tabletblAppointment.appResourceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetappResourceIDNull()
            Me(Me.tabletblAppointment.appResourceIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class plResourcesRow
        Inherits Global.System.Data.DataRow
        
        Private tableplResources As plResourcesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableplResources = CType(Me.Table,plResourcesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resResourceID() As Integer
            Get
                Return CType(Me(Me.tableplResources.resResourceIDColumn),Integer)
            End Get
            Set
                Me(Me.tableplResources.resResourceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resResourceName() As String
            Get
                Try 
                    Return CType(Me(Me.tableplResources.resResourceNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resResourceName' in table 'plResources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplResources.resResourceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resColour() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableplResources.resColourColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resColour' in table 'plResources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplResources.resColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property resImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableplResources.resImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'resImage' in table 'plResources' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableplResources.resImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresResourceNameNull() As Boolean
            Return Me.IsNull(Me.tableplResources.resResourceNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresResourceNameNull()
            Me(Me.tableplResources.resResourceNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresColourNull() As Boolean
            Return Me.IsNull(Me.tableplResources.resColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresColourNull()
            Me(Me.tableplResources.resColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsresImageNull() As Boolean
            Return Me.IsNull(Me.tableplResources.resImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetresImageNull()
            Me(Me.tableplResources.resImageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPackageRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackage As tblPackageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackage = CType(Me.Table,tblPackageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageID() As Integer
            Get
                Return CType(Me(Me.tabletblPackage.tblPackageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackage.tblPackageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPackage.tblPackageNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblPackageName' in table 'tblPackage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackage.tblPackageNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPackage.tblPackageOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblPackageOrder' in table 'tblPackage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackage.tblPackageOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageTypeID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPackage.tblPackageTypeIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblPackageTypeID' in table 'tblPackage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackage.tblPackageTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageDefault() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPackage.tblPackageDefaultColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblPackageDefault' in table 'tblPackage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackage.tblPackageDefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPackage.tblPackageAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblPackageAmt' in table 'tblPackage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackage.tblPackageAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPackageTypeRow() As tblPackageTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPackageType_tblPackage")),tblPackageTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPackageType_tblPackage"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblPackageNameNull() As Boolean
            Return Me.IsNull(Me.tabletblPackage.tblPackageNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblPackageNameNull()
            Me(Me.tabletblPackage.tblPackageNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblPackageOrderNull() As Boolean
            Return Me.IsNull(Me.tabletblPackage.tblPackageOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblPackageOrderNull()
            Me(Me.tabletblPackage.tblPackageOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblPackageTypeIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPackage.tblPackageTypeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblPackageTypeIDNull()
            Me(Me.tabletblPackage.tblPackageTypeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblPackageDefaultNull() As Boolean
            Return Me.IsNull(Me.tabletblPackage.tblPackageDefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblPackageDefaultNull()
            Me(Me.tabletblPackage.tblPackageDefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblPackageAmtNull() As Boolean
            Return Me.IsNull(Me.tabletblPackage.tblPackageAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblPackageAmtNull()
            Me(Me.tabletblPackage.tblPackageAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblPackageItemRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPackageItem As tblPackageItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPackageItem = CType(Me.Table,tblPackageItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageItemID() As Integer
            Get
                Return CType(Me(Me.tabletblPackageItem.plPackageItemIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPackageItem.plPackageItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageItemValue() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageItem.plPackageItemValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageItemValue' in table 'tblPackageItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageItem.plPackageItemValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property plPackageItemOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPackageItem.plPackageItemOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plPackageItemOrder' in table 'tblPackageItem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPackageItem.plPackageItemOrderColumn) = value
            End Set
        End Property
    End Class
    
End Class
