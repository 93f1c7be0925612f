Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblSettingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntblSetVAT As Global.System.Data.DataColumn
        
        Private columntblSetCompName As Global.System.Data.DataColumn
        
        Private columntblSetCompAdd1 As Global.System.Data.DataColumn
        
        Private columntblSetCompAdd2 As Global.System.Data.DataColumn
        
        Private columntblSetCompAdd3 As Global.System.Data.DataColumn
        
        Private columntblSetCompTown As Global.System.Data.DataColumn
        
        Private columntblSetCompCounty As Global.System.Data.DataColumn
        
        Private columntblSetCompPostCode As Global.System.Data.DataColumn
        
        Private columntblSetCompTel As Global.System.Data.DataColumn
        
        Private columntblSetCompFax As Global.System.Data.DataColumn
        
        Private columntblSetCompEmail As Global.System.Data.DataColumn
        
        Private columntblSetStartForm As Global.System.Data.DataColumn
        
        Private columntblSetInvPrefix As Global.System.Data.DataColumn
        
        Private columntblSetInvStartNum As Global.System.Data.DataColumn
        
        Private columntblSetInvFooter As Global.System.Data.DataColumn
        
        Private columntblSetID As Global.System.Data.DataColumn
        
        Private columntblSetCompVATNum As Global.System.Data.DataColumn
        
        Private columntblSetCompNum As Global.System.Data.DataColumn
        
        Private columntblSetAddSummary As Global.System.Data.DataColumn
        
        Private columntblInvNotes As Global.System.Data.DataColumn
        
        Private columntblSetLogo As Global.System.Data.DataColumn
        
        Private columntblSetQuoPrefix As Global.System.Data.DataColumn
        
        Private columntblSetQuoStartNum As Global.System.Data.DataColumn
        
        Private columntblSetQuoNotes As Global.System.Data.DataColumn
        
        Private columntblSetQuoFooter As Global.System.Data.DataColumn
        
        Private columntblInvEmailSubject As Global.System.Data.DataColumn
        
        Private columntblInvEmailBody As Global.System.Data.DataColumn
        
        Private columntblQuoEmailSubject As Global.System.Data.DataColumn
        
        Private columntblQuoEmailBody As Global.System.Data.DataColumn
        
        Private columntblSetInvEmailSubject As Global.System.Data.DataColumn
        
        Private columntblSetInvEmailBody As Global.System.Data.DataColumn
        
        Private columntblSetQuoEmailSubject As Global.System.Data.DataColumn
        
        Private columntblSetQuoEmailBody As Global.System.Data.DataColumn
        
        Private columntblSetInvShowZero As Global.System.Data.DataColumn
        
        Private columntblSetSMTPHost As Global.System.Data.DataColumn
        
        Private columntblSetSMPTUser As Global.System.Data.DataColumn
        
        Private columntblSetSMTPPass As Global.System.Data.DataColumn
        
        Private columntblSetSMTPFrom As Global.System.Data.DataColumn
        
        Private columntblSetSMTPMessDelay As Global.System.Data.DataColumn
        
        Private columntblSetSMTPBlock As Global.System.Data.DataColumn
        
        Private columntblSetSMTPBlockDelay As Global.System.Data.DataColumn
        
        Private columntblSetExtra As Global.System.Data.DataColumn
        
        Private columntblSetSingLettLoc As Global.System.Data.DataColumn
        
        Private columntblSetTaxLabel As Global.System.Data.DataColumn
        
        Private columntblSetTaxValue As Global.System.Data.DataColumn
        
        Private columntblSetVersion As Global.System.Data.DataColumn
        
        Private columntblSetCalWorkStart As Global.System.Data.DataColumn
        
        Private columntblSetCalWorkEnd As Global.System.Data.DataColumn
        
        Private columntblSetCalView As Global.System.Data.DataColumn
        
        Private columntblSetRegionID As Global.System.Data.DataColumn
        
        Private columntblSetOE As Global.System.Data.DataColumn
        
        Private columntblSetInvlogo As Global.System.Data.DataColumn
        
        Private columntblSetCalShowUsers As Global.System.Data.DataColumn
        
        Private columntblSetQuoHideDimensions As Global.System.Data.DataColumn
        
        Private columntblSetSMTPPort As Global.System.Data.DataColumn
        
        Private columntblSettxtUser As Global.System.Data.DataColumn
        
        Private columntblSettxtPass As Global.System.Data.DataColumn
        
        Private columntblSettxtURL As Global.System.Data.DataColumn
        
        Private columntblSettxtFrom As Global.System.Data.DataColumn
        
        Private columntblSettxtURLCredit As Global.System.Data.DataColumn
        
        Private columntblSetFilesLoc As Global.System.Data.DataColumn
        
        Private columntblSetCompMob As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSettings"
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
        Public ReadOnly Property tblSetVATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetVAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompAdd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompAdd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompAdd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompAdd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompAdd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompTownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompCountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetStartFormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetStartForm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetInvPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetInvPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetInvStartNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetInvStartNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetInvFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetInvFooter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompVATNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompVATNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetAddSummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetAddSummary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblInvNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblInvNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetLogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetQuoPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetQuoPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetQuoStartNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetQuoStartNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetQuoNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetQuoNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetQuoFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetQuoFooter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblInvEmailSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblInvEmailSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblInvEmailBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblInvEmailBody
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblQuoEmailSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblQuoEmailSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblQuoEmailBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblQuoEmailBody
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetInvEmailSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetInvEmailSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetInvEmailBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetInvEmailBody
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetQuoEmailSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetQuoEmailSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetQuoEmailBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetQuoEmailBody
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetInvShowZeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetInvShowZero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMTPHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMTPHost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMPTUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMPTUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMTPPassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMTPPass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMTPFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMTPFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMTPMessDelayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMTPMessDelay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMTPBlockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMTPBlock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMTPBlockDelayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMTPBlockDelay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetExtra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSingLettLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSingLettLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetTaxLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetTaxLabel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetTaxValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetTaxValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCalWorkStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCalWorkStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCalWorkEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCalWorkEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCalViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCalView
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetRegionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetRegionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetOEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetOE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetInvlogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetInvlogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCalShowUsersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCalShowUsers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetQuoHideDimensionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetQuoHideDimensions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetSMTPPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetSMTPPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSettxtUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSettxtUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSettxtPassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSettxtPass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSettxtURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSettxtURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSettxtFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSettxtFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSettxtURLCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSettxtURLCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetFilesLocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetFilesLoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tblSetCompMobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntblSetCompMob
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSettingsRow
            Get
                Return CType(Me.Rows(index),tblSettingsRow)
            End Get
        End Property
        
        Public Event tblSettingsRowChanging As tblSettingsRowChangeEventHandler
        
        Public Event tblSettingsRowChanged As tblSettingsRowChangeEventHandler
        
        Public Event tblSettingsRowDeleting As tblSettingsRowChangeEventHandler
        
        Public Event tblSettingsRowDeleted As tblSettingsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSettingsRow(ByVal row As tblSettingsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSettingsRow( _
                    ByVal tblSetVAT As Boolean,  _
                    ByVal tblSetCompName As String,  _
                    ByVal tblSetCompAdd1 As String,  _
                    ByVal tblSetCompAdd2 As String,  _
                    ByVal tblSetCompAdd3 As String,  _
                    ByVal tblSetCompTown As String,  _
                    ByVal tblSetCompCounty As String,  _
                    ByVal tblSetCompPostCode As String,  _
                    ByVal tblSetCompTel As String,  _
                    ByVal tblSetCompFax As String,  _
                    ByVal tblSetCompEmail As String,  _
                    ByVal tblSetStartForm As Integer,  _
                    ByVal tblSetInvPrefix As String,  _
                    ByVal tblSetInvStartNum As Integer,  _
                    ByVal tblSetInvFooter As String,  _
                    ByVal tblSetCompVATNum As String,  _
                    ByVal tblSetCompNum As String,  _
                    ByVal tblSetAddSummary As String,  _
                    ByVal tblInvNotes As String,  _
                    ByVal tblSetLogo() As Byte,  _
                    ByVal tblSetQuoPrefix As String,  _
                    ByVal tblSetQuoStartNum As Integer,  _
                    ByVal tblSetQuoNotes As String,  _
                    ByVal tblSetQuoFooter As String,  _
                    ByVal tblInvEmailSubject As String,  _
                    ByVal tblInvEmailBody As String,  _
                    ByVal tblQuoEmailSubject As String,  _
                    ByVal tblQuoEmailBody As String,  _
                    ByVal tblSetInvEmailSubject As String,  _
                    ByVal tblSetInvEmailBody As String,  _
                    ByVal tblSetQuoEmailSubject As String,  _
                    ByVal tblSetQuoEmailBody As String,  _
                    ByVal tblSetInvShowZero As Boolean,  _
                    ByVal tblSetSMTPHost As String,  _
                    ByVal tblSetSMPTUser As String,  _
                    ByVal tblSetSMTPPass As String,  _
                    ByVal tblSetSMTPFrom As String,  _
                    ByVal tblSetSMTPMessDelay As Integer,  _
                    ByVal tblSetSMTPBlock As Integer,  _
                    ByVal tblSetSMTPBlockDelay As Integer,  _
                    ByVal tblSetExtra As String,  _
                    ByVal tblSetSingLettLoc As String,  _
                    ByVal tblSetTaxLabel As String,  _
                    ByVal tblSetTaxValue As Decimal,  _
                    ByVal tblSetVersion As Integer,  _
                    ByVal tblSetCalWorkStart As Date,  _
                    ByVal tblSetCalWorkEnd As Date,  _
                    ByVal tblSetCalView As Byte,  _
                    ByVal tblSetRegionID As Short,  _
                    ByVal tblSetOE As Boolean,  _
                    ByVal tblSetInvlogo() As Byte,  _
                    ByVal tblSetCalShowUsers As Boolean,  _
                    ByVal tblSetQuoHideDimensions As Boolean,  _
                    ByVal tblSetSMTPPort As Integer,  _
                    ByVal tblSettxtUser As String,  _
                    ByVal tblSettxtPass As String,  _
                    ByVal tblSettxtURL As String,  _
                    ByVal tblSettxtFrom As String,  _
                    ByVal tblSettxtURLCredit As String,  _
                    ByVal tblSetFilesLoc As String,  _
                    ByVal tblSetCompMob As String) As tblSettingsRow
            Dim rowtblSettingsRow As tblSettingsRow = CType(Me.NewRow,tblSettingsRow)
            Dim columnValuesArray() As Object = New Object() {tblSetVAT, tblSetCompName, tblSetCompAdd1, tblSetCompAdd2, tblSetCompAdd3, tblSetCompTown, tblSetCompCounty, tblSetCompPostCode, tblSetCompTel, tblSetCompFax, tblSetCompEmail, tblSetStartForm, tblSetInvPrefix, tblSetInvStartNum, tblSetInvFooter, Nothing, tblSetCompVATNum, tblSetCompNum, tblSetAddSummary, tblInvNotes, tblSetLogo, tblSetQuoPrefix, tblSetQuoStartNum, tblSetQuoNotes, tblSetQuoFooter, tblInvEmailSubject, tblInvEmailBody, tblQuoEmailSubject, tblQuoEmailBody, tblSetInvEmailSubject, tblSetInvEmailBody, tblSetQuoEmailSubject, tblSetQuoEmailBody, tblSetInvShowZero, tblSetSMTPHost, tblSetSMPTUser, tblSetSMTPPass, tblSetSMTPFrom, tblSetSMTPMessDelay, tblSetSMTPBlock, tblSetSMTPBlockDelay, tblSetExtra, tblSetSingLettLoc, tblSetTaxLabel, tblSetTaxValue, tblSetVersion, tblSetCalWorkStart, tblSetCalWorkEnd, tblSetCalView, tblSetRegionID, tblSetOE, tblSetInvlogo, tblSetCalShowUsers, tblSetQuoHideDimensions, tblSetSMTPPort, tblSettxtUser, tblSettxtPass, tblSettxtURL, tblSettxtFrom, tblSettxtURLCredit, tblSetFilesLoc, tblSetCompMob}
            rowtblSettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSettingsRow)
            Return rowtblSettingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBytblSetID(ByVal tblSetID As Integer) As tblSettingsRow
            Return CType(Me.Rows.Find(New Object() {tblSetID}),tblSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSettingsDataTable = CType(MyBase.Clone,tblSettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSettingsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntblSetVAT = MyBase.Columns("tblSetVAT")
            Me.columntblSetCompName = MyBase.Columns("tblSetCompName")
            Me.columntblSetCompAdd1 = MyBase.Columns("tblSetCompAdd1")
            Me.columntblSetCompAdd2 = MyBase.Columns("tblSetCompAdd2")
            Me.columntblSetCompAdd3 = MyBase.Columns("tblSetCompAdd3")
            Me.columntblSetCompTown = MyBase.Columns("tblSetCompTown")
            Me.columntblSetCompCounty = MyBase.Columns("tblSetCompCounty")
            Me.columntblSetCompPostCode = MyBase.Columns("tblSetCompPostCode")
            Me.columntblSetCompTel = MyBase.Columns("tblSetCompTel")
            Me.columntblSetCompFax = MyBase.Columns("tblSetCompFax")
            Me.columntblSetCompEmail = MyBase.Columns("tblSetCompEmail")
            Me.columntblSetStartForm = MyBase.Columns("tblSetStartForm")
            Me.columntblSetInvPrefix = MyBase.Columns("tblSetInvPrefix")
            Me.columntblSetInvStartNum = MyBase.Columns("tblSetInvStartNum")
            Me.columntblSetInvFooter = MyBase.Columns("tblSetInvFooter")
            Me.columntblSetID = MyBase.Columns("tblSetID")
            Me.columntblSetCompVATNum = MyBase.Columns("tblSetCompVATNum")
            Me.columntblSetCompNum = MyBase.Columns("tblSetCompNum")
            Me.columntblSetAddSummary = MyBase.Columns("tblSetAddSummary")
            Me.columntblInvNotes = MyBase.Columns("tblInvNotes")
            Me.columntblSetLogo = MyBase.Columns("tblSetLogo")
            Me.columntblSetQuoPrefix = MyBase.Columns("tblSetQuoPrefix")
            Me.columntblSetQuoStartNum = MyBase.Columns("tblSetQuoStartNum")
            Me.columntblSetQuoNotes = MyBase.Columns("tblSetQuoNotes")
            Me.columntblSetQuoFooter = MyBase.Columns("tblSetQuoFooter")
            Me.columntblInvEmailSubject = MyBase.Columns("tblInvEmailSubject")
            Me.columntblInvEmailBody = MyBase.Columns("tblInvEmailBody")
            Me.columntblQuoEmailSubject = MyBase.Columns("tblQuoEmailSubject")
            Me.columntblQuoEmailBody = MyBase.Columns("tblQuoEmailBody")
            Me.columntblSetInvEmailSubject = MyBase.Columns("tblSetInvEmailSubject")
            Me.columntblSetInvEmailBody = MyBase.Columns("tblSetInvEmailBody")
            Me.columntblSetQuoEmailSubject = MyBase.Columns("tblSetQuoEmailSubject")
            Me.columntblSetQuoEmailBody = MyBase.Columns("tblSetQuoEmailBody")
            Me.columntblSetInvShowZero = MyBase.Columns("tblSetInvShowZero")
            Me.columntblSetSMTPHost = MyBase.Columns("tblSetSMTPHost")
            Me.columntblSetSMPTUser = MyBase.Columns("tblSetSMPTUser")
            Me.columntblSetSMTPPass = MyBase.Columns("tblSetSMTPPass")
            Me.columntblSetSMTPFrom = MyBase.Columns("tblSetSMTPFrom")
            Me.columntblSetSMTPMessDelay = MyBase.Columns("tblSetSMTPMessDelay")
            Me.columntblSetSMTPBlock = MyBase.Columns("tblSetSMTPBlock")
            Me.columntblSetSMTPBlockDelay = MyBase.Columns("tblSetSMTPBlockDelay")
            Me.columntblSetExtra = MyBase.Columns("tblSetExtra")
            Me.columntblSetSingLettLoc = MyBase.Columns("tblSetSingLettLoc")
            Me.columntblSetTaxLabel = MyBase.Columns("tblSetTaxLabel")
            Me.columntblSetTaxValue = MyBase.Columns("tblSetTaxValue")
            Me.columntblSetVersion = MyBase.Columns("tblSetVersion")
            Me.columntblSetCalWorkStart = MyBase.Columns("tblSetCalWorkStart")
            Me.columntblSetCalWorkEnd = MyBase.Columns("tblSetCalWorkEnd")
            Me.columntblSetCalView = MyBase.Columns("tblSetCalView")
            Me.columntblSetRegionID = MyBase.Columns("tblSetRegionID")
            Me.columntblSetOE = MyBase.Columns("tblSetOE")
            Me.columntblSetInvlogo = MyBase.Columns("tblSetInvlogo")
            Me.columntblSetCalShowUsers = MyBase.Columns("tblSetCalShowUsers")
            Me.columntblSetQuoHideDimensions = MyBase.Columns("tblSetQuoHideDimensions")
            Me.columntblSetSMTPPort = MyBase.Columns("tblSetSMTPPort")
            Me.columntblSettxtUser = MyBase.Columns("tblSettxtUser")
            Me.columntblSettxtPass = MyBase.Columns("tblSettxtPass")
            Me.columntblSettxtURL = MyBase.Columns("tblSettxtURL")
            Me.columntblSettxtFrom = MyBase.Columns("tblSettxtFrom")
            Me.columntblSettxtURLCredit = MyBase.Columns("tblSettxtURLCredit")
            Me.columntblSetFilesLoc = MyBase.Columns("tblSetFilesLoc")
            Me.columntblSetCompMob = MyBase.Columns("tblSetCompMob")
        End Sub
        
    End Class
    
End Class
