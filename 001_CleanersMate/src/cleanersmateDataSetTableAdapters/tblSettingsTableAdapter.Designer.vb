Option Strict Off
Option Explicit On

Namespace cleanersmateDataSetTableAdapters
    
    Partial Public Class tblSettingsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert( _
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
                    ByVal tblSetCompVATNum As String,  _
                    ByVal tblSetCompNum As String,  _
                    ByVal tblSetStartForm As Global.System.Nullable(Of Integer),  _
                    ByVal tblSetInvPrefix As String,  _
                    ByVal tblSetInvStartNum As Global.System.Nullable(Of Integer),  _
                    ByVal tblInvNotes As String,  _
                    ByVal tblSetInvFooter As String,  _
                    ByVal tblSetAddSummary As String,  _
                    ByVal tblSetLogo() As Byte,  _
                    ByVal tblSetQuoPrefix As String,  _
                    ByVal tblSetQuoStartNum As Global.System.Nullable(Of Integer),  _
                    ByVal tblSetQuoNotes As String,  _
                    ByVal tblSetQuoFooter As String,  _
                    ByVal tblSetInvEmailSubject As String,  _
                    ByVal tblSetInvEmailBody As String,  _
                    ByVal tblSetQuoEmailSubject As String,  _
                    ByVal tblSetQuoEmailBody As String,  _
                    ByVal tblSetInvShowZero As Boolean,  _
                    ByVal tblSetSMTPHost As String,  _
                    ByVal tblSetSMPTUser As String,  _
                    ByVal tblSetSMTPPass As String,  _
                    ByVal tblSetSMTPFrom As String,  _
                    ByVal tblSetSMTPMessDelay As Global.System.Nullable(Of Integer),  _
                    ByVal tblSetSMTPBlock As Global.System.Nullable(Of Integer),  _
                    ByVal tblSetSMTPBlockDelay As Global.System.Nullable(Of Integer),  _
                    ByVal tblSetExtra As String,  _
                    ByVal tblSetSingLettLoc As String,  _
                    ByVal tblSetTaxLabel As String,  _
                    ByVal tblSetTaxValue As Global.System.Nullable(Of Decimal),  _
                    ByVal tblSetVersion As Global.System.Nullable(Of Integer),  _
                    ByVal tblSetCalWorkStart As Global.System.Nullable(Of Date),  _
                    ByVal tblSetCalWorkEnd As Global.System.Nullable(Of Date),  _
                    ByVal tblSetCalView As Global.System.Nullable(Of Byte),  _
                    ByVal tblSetRegionID As Global.System.Nullable(Of Short),  _
                    ByVal tblSetOE As Boolean,  _
                    ByVal tblSetInvlogo() As Byte,  _
                    ByVal tblSetCalShowUsers As Boolean,  _
                    ByVal tblSetQuoHideDimensions As Boolean,  _
                    ByVal tblSetSMTPPort As Global.System.Nullable(Of Integer),  _
                    ByVal tblSettxtUser As String,  _
                    ByVal tblSettxtPass As String,  _
                    ByVal tblSettxtURL As String,  _
                    ByVal tblSettxtFrom As String,  _
                    ByVal tblSettxtURLCredit As String,  _
                    ByVal tblSetFilesLoc As String,  _
                    ByVal tblSetCompMob As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(tblSetVAT,Boolean)
            If (tblSetCompName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(tblSetCompName,String)
            End If
            If (tblSetCompAdd1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(tblSetCompAdd1,String)
            End If
            If (tblSetCompAdd2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(tblSetCompAdd2,String)
            End If
            If (tblSetCompAdd3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(tblSetCompAdd3,String)
            End If
            If (tblSetCompTown Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(tblSetCompTown,String)
            End If
            If (tblSetCompCounty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(tblSetCompCounty,String)
            End If
            If (tblSetCompPostCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(tblSetCompPostCode,String)
            End If
            If (tblSetCompTel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(tblSetCompTel,String)
            End If
            If (tblSetCompFax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(tblSetCompFax,String)
            End If
            If (tblSetCompEmail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(tblSetCompEmail,String)
            End If
            If (tblSetCompVATNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(tblSetCompVATNum,String)
            End If
            If (tblSetCompNum Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(tblSetCompNum,String)
            End If
            If (tblSetStartForm.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(tblSetStartForm.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (tblSetInvPrefix Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(tblSetInvPrefix,String)
            End If
            If (tblSetInvStartNum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(tblSetInvStartNum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (tblInvNotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(tblInvNotes,String)
            End If
            If (tblSetInvFooter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(tblSetInvFooter,String)
            End If
            If (tblSetAddSummary Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(tblSetAddSummary,String)
            End If
            If (tblSetLogo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(tblSetLogo,Byte())
            End If
            If (tblSetQuoPrefix Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(tblSetQuoPrefix,String)
            End If
            If (tblSetQuoStartNum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(tblSetQuoStartNum.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (tblSetQuoNotes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(tblSetQuoNotes,String)
            End If
            If (tblSetQuoFooter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(tblSetQuoFooter,String)
            End If
            If (tblSetInvEmailSubject Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(tblSetInvEmailSubject,String)
            End If
            If (tblSetInvEmailBody Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(tblSetInvEmailBody,String)
            End If
            If (tblSetQuoEmailSubject Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(tblSetQuoEmailSubject,String)
            End If
            If (tblSetQuoEmailBody Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(tblSetQuoEmailBody,String)
            End If
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(tblSetInvShowZero,Boolean)
            If (tblSetSMTPHost Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(tblSetSMTPHost,String)
            End If
            If (tblSetSMPTUser Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(tblSetSMPTUser,String)
            End If
            If (tblSetSMTPPass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(tblSetSMTPPass,String)
            End If
            If (tblSetSMTPFrom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(tblSetSMTPFrom,String)
            End If
            If (tblSetSMTPMessDelay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(tblSetSMTPMessDelay.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (tblSetSMTPBlock.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(tblSetSMTPBlock.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (tblSetSMTPBlockDelay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(tblSetSMTPBlockDelay.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (tblSetExtra Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(tblSetExtra,String)
            End If
            If (tblSetSingLettLoc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(tblSetSingLettLoc,String)
            End If
            If (tblSetTaxLabel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(tblSetTaxLabel,String)
            End If
            If (tblSetTaxValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(tblSetTaxValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (tblSetVersion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(tblSetVersion.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (tblSetCalWorkStart.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(tblSetCalWorkStart.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (tblSetCalWorkEnd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(tblSetCalWorkEnd.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (tblSetCalView.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(tblSetCalView.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (tblSetRegionID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(tblSetRegionID.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(tblSetOE,Boolean)
            If (tblSetInvlogo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(tblSetInvlogo,Byte())
            End If
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(tblSetCalShowUsers,Boolean)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(tblSetQuoHideDimensions,Boolean)
            If (tblSetSMTPPort.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(tblSetSMTPPort.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (tblSettxtUser Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(tblSettxtUser,String)
            End If
            If (tblSettxtPass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(tblSettxtPass,String)
            End If
            If (tblSettxtURL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(tblSettxtURL,String)
            End If
            If (tblSettxtFrom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(tblSettxtFrom,String)
            End If
            If (tblSettxtURLCredit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(tblSettxtURLCredit,String)
            End If
            If (tblSetFilesLoc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(tblSetFilesLoc,String)
            End If
            If (tblSetCompMob Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(tblSetCompMob,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
