Partial Public Class cleanersmateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSettingsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetFilesLoc() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetFilesLocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetFilesLoc' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetFilesLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSetCompMob() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSettings.tblSetCompMobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tblSetCompMob' in table 'tblSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSettings.tblSetCompMobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetVATNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetVATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetVATNull()
            Me(Me.tabletblSettings.tblSetVATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCompNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompNameNull()
            Me(Me.tabletblSettings.tblSetCompNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompAdd1Null() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCompAdd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompAdd1Null()
            Me(Me.tabletblSettings.tblSetCompAdd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompAdd2Null() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCompAdd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompAdd2Null()
            Me(Me.tabletblSettings.tblSetCompAdd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompAdd3Null() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCompAdd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompAdd3Null()
            Me(Me.tabletblSettings.tblSetCompAdd3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompTownNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCompTownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompTownNull()
            Me(Me.tabletblSettings.tblSetCompTownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompCountyNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCompCountyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompCountyNull()
            Me(Me.tabletblSettings.tblSetCompCountyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompPostCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCompPostCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompPostCodeNull()
            Me(Me.tabletblSettings.tblSetCompPostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompTelNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCompTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompTelNull()
            Me(Me.tabletblSettings.tblSetCompTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompFaxNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCompFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompFaxNull()
            Me(Me.tabletblSettings.tblSetCompFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompEmailNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCompEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompEmailNull()
            Me(Me.tabletblSettings.tblSetCompEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetStartFormNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetStartFormColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetStartFormNull()
            Me(Me.tabletblSettings.tblSetStartFormColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetInvPrefixNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetInvPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetInvPrefixNull()
            Me(Me.tabletblSettings.tblSetInvPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetInvStartNumNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetInvStartNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetInvStartNumNull()
            Me(Me.tabletblSettings.tblSetInvStartNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetInvFooterNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetInvFooterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetInvFooterNull()
            Me(Me.tabletblSettings.tblSetInvFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompVATNumNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCompVATNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompVATNumNull()
            Me(Me.tabletblSettings.tblSetCompVATNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompNumNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCompNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompNumNull()
            Me(Me.tabletblSettings.tblSetCompNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetAddSummaryNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetAddSummaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetAddSummaryNull()
            Me(Me.tabletblSettings.tblSetAddSummaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblInvNotesNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblInvNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblInvNotesNull()
            Me(Me.tabletblSettings.tblInvNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetLogoNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetLogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetLogoNull()
            Me(Me.tabletblSettings.tblSetLogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetQuoPrefixNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetQuoPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetQuoPrefixNull()
            Me(Me.tabletblSettings.tblSetQuoPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetQuoStartNumNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetQuoStartNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetQuoStartNumNull()
            Me(Me.tabletblSettings.tblSetQuoStartNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetQuoNotesNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetQuoNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetQuoNotesNull()
            Me(Me.tabletblSettings.tblSetQuoNotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetQuoFooterNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetQuoFooterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetQuoFooterNull()
            Me(Me.tabletblSettings.tblSetQuoFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblInvEmailSubjectNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblInvEmailSubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblInvEmailSubjectNull()
            Me(Me.tabletblSettings.tblInvEmailSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblInvEmailBodyNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblInvEmailBodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblInvEmailBodyNull()
            Me(Me.tabletblSettings.tblInvEmailBodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblQuoEmailSubjectNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblQuoEmailSubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblQuoEmailSubjectNull()
            Me(Me.tabletblSettings.tblQuoEmailSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblQuoEmailBodyNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblQuoEmailBodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblQuoEmailBodyNull()
            Me(Me.tabletblSettings.tblQuoEmailBodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetInvEmailSubjectNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetInvEmailSubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetInvEmailSubjectNull()
            Me(Me.tabletblSettings.tblSetInvEmailSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetInvEmailBodyNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetInvEmailBodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetInvEmailBodyNull()
            Me(Me.tabletblSettings.tblSetInvEmailBodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetQuoEmailSubjectNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetQuoEmailSubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetQuoEmailSubjectNull()
            Me(Me.tabletblSettings.tblSetQuoEmailSubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetQuoEmailBodyNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetQuoEmailBodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetQuoEmailBodyNull()
            Me(Me.tabletblSettings.tblSetQuoEmailBodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetInvShowZeroNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetInvShowZeroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetInvShowZeroNull()
            Me(Me.tabletblSettings.tblSetInvShowZeroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMTPHostNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetSMTPHostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMTPHostNull()
            Me(Me.tabletblSettings.tblSetSMTPHostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMPTUserNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetSMPTUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMPTUserNull()
            Me(Me.tabletblSettings.tblSetSMPTUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMTPPassNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetSMTPPassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMTPPassNull()
            Me(Me.tabletblSettings.tblSetSMTPPassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMTPFromNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetSMTPFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMTPFromNull()
            Me(Me.tabletblSettings.tblSetSMTPFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMTPMessDelayNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetSMTPMessDelayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMTPMessDelayNull()
            Me(Me.tabletblSettings.tblSetSMTPMessDelayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMTPBlockNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetSMTPBlockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMTPBlockNull()
            Me(Me.tabletblSettings.tblSetSMTPBlockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMTPBlockDelayNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetSMTPBlockDelayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMTPBlockDelayNull()
            Me(Me.tabletblSettings.tblSetSMTPBlockDelayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetExtraNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetExtraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetExtraNull()
            Me(Me.tabletblSettings.tblSetExtraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSingLettLocNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetSingLettLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSingLettLocNull()
            Me(Me.tabletblSettings.tblSetSingLettLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetTaxLabelNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetTaxLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetTaxLabelNull()
            Me(Me.tabletblSettings.tblSetTaxLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetTaxValueNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetTaxValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetTaxValueNull()
            Me(Me.tabletblSettings.tblSetTaxValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetVersionNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetVersionNull()
            Me(Me.tabletblSettings.tblSetVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCalWorkStartNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCalWorkStartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCalWorkStartNull()
            Me(Me.tabletblSettings.tblSetCalWorkStartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCalWorkEndNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCalWorkEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCalWorkEndNull()
            Me(Me.tabletblSettings.tblSetCalWorkEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCalViewNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCalViewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCalViewNull()
            Me(Me.tabletblSettings.tblSetCalViewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetRegionIDNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetRegionIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetRegionIDNull()
            Me(Me.tabletblSettings.tblSetRegionIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetOENull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetOENull()
            Me(Me.tabletblSettings.tblSetOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetInvlogoNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetInvlogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetInvlogoNull()
            Me(Me.tabletblSettings.tblSetInvlogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCalShowUsersNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCalShowUsersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCalShowUsersNull()
            Me(Me.tabletblSettings.tblSetCalShowUsersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetQuoHideDimensionsNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetQuoHideDimensionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetQuoHideDimensionsNull()
            Me(Me.tabletblSettings.tblSetQuoHideDimensionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetSMTPPortNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetSMTPPortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetSMTPPortNull()
            Me(Me.tabletblSettings.tblSetSMTPPortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSettxtUserNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSettxtUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSettxtUserNull()
            Me(Me.tabletblSettings.tblSettxtUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSettxtPassNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSettxtPassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSettxtPassNull()
            Me(Me.tabletblSettings.tblSettxtPassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSettxtURLNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSettxtURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSettxtURLNull()
            Me(Me.tabletblSettings.tblSettxtURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSettxtFromNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSettxtFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSettxtFromNull()
            Me(Me.tabletblSettings.tblSettxtFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSettxtURLCreditNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSettxtURLCreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSettxtURLCreditNull()
            Me(Me.tabletblSettings.tblSettxtURLCreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetFilesLocNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetFilesLocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetFilesLocNull()
            Me(Me.tabletblSettings.tblSetFilesLocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstblSetCompMobNull() As Boolean
            Return Me.IsNull(Me.tabletblSettings.tblSetCompMobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettblSetCompMobNull()
            Me(Me.tabletblSettings.tblSetCompMobColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryClientLetterRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryClientLetter As qryClientLetterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryClientLetter = CType(Me.Table,qryClientLetterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryClientLetter.ClientIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientID' in table 'qryClientLetter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryClientLetter.ClientIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
