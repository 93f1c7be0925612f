''' <summary>
''' Shared state and helpers used across the application's forms. The public fields hold the current
''' user, the selected client, invoice and email, and edition flags that any form can read or set.
''' Most database helpers follow one pattern: build an OleDb query on
''' My.Settings.cleanersmateConnectionString, fill a DataTable, take the first row, pass the value
''' through CheckDBNull, and on an exception show a message box and return a default. The ListView
''' helpers work as a set: PopulateListView builds columns and rows from a reader, FormatListView
''' sizes or hides columns by position, ColorListviewRow recolours one row, and SortListView sorts
''' and marks the clicked header using the module-level m_SortingColumn. Get_Table_Identity must be
''' called after a row is saved with LastInsert set; it reads that row's ID and then clears the flag
''' through Reset_Table_Identity.
''' </summary>
Module utils
    ''' <summary>
    ''' User ID that Replace_Email_Defaults passes to Get_User_Value to fill the current user and
    ''' position tokens.
    ''' </summary>
    Public glbIntUser As Integer = 0
    Public gblSelectedClient As Integer = 0
    Public gblSelectedInvoice As Integer = 0
    Public gblSelectedEmail As Integer = 0
    Public gblIsFranchise As Boolean = False
    Public gblIsPlus As Boolean = False
    Public gblIsEval As Boolean = False
    Public gblIsPro As Boolean = False
    Public gblIsFree As Boolean = False
    Public gblAppClientID As Integer = 0
    Public gblAppInvoiceID As Integer = 0
    Public gblgrdFooterTags As String = ""
    Public gblgrdFooterCount As Integer = 0
    Public gblBrand As Integer = 0

    ''' <summary>
    ''' Chooses which default CheckDBNull substitutes when a database value is DBNull.
    ''' </summary>
    Public Enum enumObjectType
        StrType
        IntType
        DblType
        DecType
        DatType
    End Enum

    ''' <summary>
    ''' Returns obj unchanged unless it is DBNull, then gives the default for ObjectType: "" for
    ''' StrType (the default), 0 for IntType, 0.0 for DblType and DecType, and the current date and
    ''' time for DatType. The result is Object, so callers convert it on assignment; for example, a
    ''' null tblSetTaxValue read with DecType becomes 0.0 and then Decimal 0.
    ''' </summary>
    Function CheckDBNull(ByVal obj As Object, Optional ByVal ObjectType As enumObjectType = enumObjectType.StrType) As Object
        CheckDBNull = obj
        If ObjectType = enumObjectType.StrType And IsDBNull(obj) Then
            CheckDBNull = ""
        ElseIf ObjectType = enumObjectType.IntType And IsDBNull(obj) Then
            CheckDBNull = 0
        ElseIf ObjectType = enumObjectType.DblType And IsDBNull(obj) Then
            CheckDBNull = 0.0
        ElseIf ObjectType = enumObjectType.DecType And IsDBNull(obj) Then
            CheckDBNull = 0.0
        ElseIf ObjectType = enumObjectType.DatType And IsDBNull(obj) Then
            ' A null date therefore reads as the moment of the call, so two reads of the same null
            ' field give different values.
            CheckDBNull = Now
        End If
    End Function

    ''' <summary>
    ''' When IncludesFile is True, dbLocation is a file path and only its parent folder is created;
    ''' for example "C:\App\Data\cm.mdb" gives "C:\App\Data". CreateDirectory also creates any
    ''' missing intermediate folders. strError is used only in the message caption when creation
    ''' fails.
    ''' </summary>
    Public Sub Create_Data_Folder(ByVal dbLocation As String, ByVal strError As String, ByVal IncludesFile As Boolean)
        Try
            Dim dbPath As String
            If IncludesFile Then
                dbPath = IO.Path.GetDirectoryName(dbLocation)
            Else
                dbPath = dbLocation
            End If
            If Not IO.Directory.Exists(dbPath) Then
                IO.Directory.CreateDirectory(dbPath)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Creating " + strError, _
                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' UseShellExecute lets the shell open the file with its associated program, so documents as
    ''' well as executables can be passed. The result is True whenever Start returns; an exception
    ''' from Start reaches the caller instead of producing False. Dispose releases only the Process
    ''' object, and the started program keeps running.
    ''' </summary>
    Public Function ExecuteFile(ByVal FileName As String) As Boolean
        Dim ps As New Process
        ps.StartInfo.FileName = FileName
        ps.StartInfo.UseShellExecute = True
        ps.StartInfo.RedirectStandardOutput = False
        ps.Start()
        ExecuteFile = True
        ps.Dispose()
    End Function

    ''' <summary>
    ''' Clears the list, then adds one column per reader field and one row per record, and returns
    ''' the number of rows added. The PostCode, Town and County headers are replaced with labels
    ''' from Data\regions.xml for the region in tblSetRegionID. The reader is closed on every path,
    ''' so it cannot be reused afterwards.
    ''' </summary>
    Public Function PopulateListView(ByRef MyListView As ListView, ByRef myData As OleDb.OleDbDataReader) As Integer
        Dim ColumnHead As ColumnHeader
        Dim listItem As ListViewItem
        Dim dbID As Integer = 0
        Dim Order As Short
        Dim totCol As Integer
        Dim strPath As String
        Dim myXML As New clsXMLSettings
        Dim strPostCode As String = ""
        Dim strTown As String = ""
        Dim strCounty As String = ""

        MyListView.Clear()

        ' This read has its own error handling, so a failure shows that message and gives region 0
        ' before the XML lookup runs.
        dbID = Get_Settings_Int_Value("tblSetRegionID")
        Try
            strPath = Application.StartupPath & "\Data\regions.xml"
            myXML.SettingsFile = strPath
            ' check if there are any labels for the postcodes etc
            myXML.GetLabelValue("lblPostCode", dbID)
            strPostCode = myXML.LabelValue

            myXML.GetLabelValue("lblTown", dbID)
            strTown = myXML.LabelValue

            myXML.GetLabelValue("lblCounty", dbID)
            strCounty = myXML.LabelValue
        Catch ex As Exception
            ' Any label not read before the failure keeps its initial empty string, and that
            ' column header shows blank text.
            MessageBox.Show("Unable to set Language Properties. Default labels will be used", _
                             "Error Setting Regional Values")
        End Try

        ' First create the columns from the ones in the dataset
        Try
            ' Each header is renamed only on an exact match of the field name; every other field
            ' keeps its database name as the header text.
            For Order = 0 To myData.FieldCount - 1
                ColumnHead = New ColumnHeader
                Select Case myData.GetName(Order)
                    Case "PostCode"
                        ColumnHead.Text = strPostCode
                    Case "Town"
                        ColumnHead.Text = strTown
                    Case "County"
                        ColumnHead.Text = strCounty
                    Case Else
                        ColumnHead.Text = myData.GetName(Order)
                End Select
                MyListView.Columns.Add(ColumnHead)
            Next
        Catch ex As Exception
            MsgBox("PopulateListView - Columns :: " & Err.Description)
            myData.Close()
            ' Leaving here makes the function return 0, and the reader has already been closed.
            Exit Function
        End Try
        totCol = 0
        Do While myData.Read() = True
            listItem = New ListViewItem
            ' Make sure no-nulls are in the Text Property
            listItem.Text = myData.Item(0)
            For Order = 1 To myData.FieldCount - 1
                ' Adding "" for nulls keeps one sub-item per column, so sub-item indexes line up
                ' with column indexes for ColorListviewRow and sorting.
                If myData.IsDBNull(Order) Then
                    listItem.SubItems.Add("")
                Else
                    Try
                        ' The DoB text is parsed into a Date and converted back to text when
                        ' added, which drops a midnight time part. For example, a value stored
                        ' with 00:00:00 shows as the date alone.
                        If myData.GetName(Order) = "DoB" Then
                            listItem.SubItems.Add(CDate(myData.GetValue(Order).ToString))
                        Else
                            listItem.SubItems.Add(myData.GetValue(Order).ToString)
                        End If

                    Catch ex As Exception
                        ' Rows already added stay in the list, but the function returns 0 rather
                        ' than that count.
                        MsgBox("PopulateListView - Data :: " & Err.Description)
                        myData.Close()
                        Exit Function
                    End Try

                End If
            Next Order
            MyListView.Items.Add(listItem)
            ' This counts rows, and the final count is the function's result.
            totCol = totCol + 1
        Loop
        ' Clean up
        myData.Close()
        Return totCol
    End Function

    ''' <summary>
    ''' Header sorted last by SortListView, kept between calls. Its text carries the two-character
    ''' "&gt; " or "&lt; " prefix, which SortListView removes before marking another header.
    ''' </summary>
    Private m_SortingColumn As ColumnHeader
    ''' <summary>
    ''' Sets each column to width 0 when it is hidden by position, or to -2 otherwise. -2 makes
    ''' WinForms size the column to fit both its header and its contents.
    ''' </summary>
    Public Sub FormatListView(ByVal lv As ListView, ByVal blnHideFirst As Boolean, ByVal blnHideSecond As Boolean, ByVal blnHideLast As Boolean, ByVal blnHasWarning As Boolean)
        ' Any error jumps to L0 and shows a message, and the columns not yet reached keep their
        ' old widths.
        On Error GoTo L0
        Dim li As ListViewItem
        Dim Item As ListViewItem.ListViewSubItem
        Dim totCol As Integer, iRow As Integer, iCol As Integer
        If blnHasWarning = True Then
            ' a warning code is required and it is always in the last column
            totCol = lv.Columns.Count - 1
            For iRow = 0 To lv.Items.Count - 1
                li = lv.Items(iRow)
                Item = li.SubItems(totCol)
                If Len(Item.Text) > 0 Then

                End If
            Next
        End If
        li = Nothing
        Item = Nothing
        ' The tests run in order, so the first rule that matches a column decides its width. For
        ' example, with 5 columns and blnHideFirst and blnHideLast set, the widths become 0, -2,
        ' -2, -2, 0.
        For iCol = 0 To lv.Columns.Count - 1
            If iCol = 0 And blnHideFirst = True Then
                'hide the firt column - unique number column
                lv.Columns.Item(iCol).Width = 0
            ElseIf iCol = 1 And blnHideSecond = True Then
                lv.Columns.Item(iCol).Width = 0
            ElseIf iCol = lv.Columns.Count - 1 And blnHideLast = True Then
                lv.Columns.Item(iCol).Width = 0
            Else
                lv.Columns.Item(iCol).Width = -2
            End If
        Next
        Exit Sub
L0:
        MessageBox.Show("FormatListView :: " & Err.Description)
    End Sub


    ''' <summary>
    ''' Sets the text colour of sub-items 1 to the last column; the item's own text in column 0
    ''' keeps its colour. WinForms draws sub-item colours only when the item's
    ''' UseItemStyleForSubItems is False, and this routine leaves that property as it finds it.
    ''' </summary>
    Public Sub ColorListviewRow(ByVal lv As ListView, ByVal RowNbr As Long, ByVal RowColor As Color)
        Dim ColCnt As Integer
        Dim li As ListViewItem = Nothing
        On Error GoTo L0
        ' may need to change the row color in case of an error/warning
        li = lv.Items(CInt(RowNbr))
        Dim Item As ListViewItem.ListViewSubItem
        For ColCnt = 1 To lv.Columns.Count - 1
            Item = li.SubItems(ColCnt)
            Item.ForeColor = RowColor
        Next
        li = Nothing
        Item = Nothing
        Exit Sub
L0:
        MsgBox("ColorListviewRow :: " & Err.Description)
    End Sub

    ''' <summary>
    ''' Column-click handler that sorts by the clicked column and toggles the direction on repeated
    ''' clicks of the same header. Trace on a "Name" header: the first click sorts ascending and
    ''' shows "&gt; Name", the second shows "&lt; Name" descending, and the third shows "&gt; Name"
    ''' again. Clicking "Town" next strips the old header back to "Name" and shows "&gt; Town"
    ''' ascending.
    ''' </summary>
    Sub SortListView(ByVal lv As ListView, ByVal e As System.Windows.Forms.ColumnClickEventArgs, _
                ByVal blnHideFirst As Boolean, ByVal blnHideSecond As Boolean, ByVal blnHideLast As Boolean)
        Dim new_sorting_column As ColumnHeader = lv.Columns(e.Column)
        Dim sort_order As System.Windows.Forms.SortOrder
        Dim intcol As Integer


        If m_SortingColumn Is Nothing Then
            sort_order = SortOrder.Ascending
        Else
            ' Only a repeat click on an ascending header turns the sort descending; every other
            ' case, including a change of column, sorts ascending.
            If new_sorting_column.Equals(m_SortingColumn) Then

                If m_SortingColumn.Text.StartsWith("> ") Then
                    sort_order = SortOrder.Descending
                Else
                    sort_order = SortOrder.Ascending
                End If
            Else
                sort_order = SortOrder.Ascending
            End If

            ' Substring(2) relies on the stored header always carrying the prefix added below when
            ' it was stored.
            m_SortingColumn.Text = m_SortingColumn.Text.Substring(2)
        End If
        m_SortingColumn = new_sorting_column
        If sort_order = SortOrder.Ascending Then
            m_SortingColumn.Text = "> " & m_SortingColumn.Text
        Else
            m_SortingColumn.Text = "< " & m_SortingColumn.Text
        End If

        ' ListViewComparer receives the clicked column index and chosen order, and the list is
        ' sorted with it.
        lv.ListViewItemSorter = New ListViewComparer(e.Column, sort_order)
        lv.Sort()

        ' Widths are recalculated because the header text just gained two characters and the -2
        ' auto-size must refit it. The hiding rules are the same as in FormatListView.
        For intcol = 0 To lv.Columns.Count - 1
            If intcol = 0 And blnHideFirst = True Then
                'hide the firt column - unique number column
                lv.Columns.Item(intcol).Width = 0
            ElseIf intcol = 1 And blnHideSecond = True Then
                lv.Columns.Item(intcol).Width = 0
            ElseIf intcol = lv.Columns.Count - 1 And blnHideLast = True Then
                lv.Columns.Item(intcol).Width = 0
            Else
                lv.Columns.Item(intcol).Width = -2
            End If
        Next


    End Sub

    ''' <summary>
    ''' Returns the tblSetVAT flag from the first tblSettings row, or False when the table is empty.
    ''' A null flag fails the Boolean conversion, which shows the error and returns False.
    ''' </summary>
    Public Function Check_VAT() As Boolean
        Dim returnValue As Boolean
        Dim dt As New DataTable
        returnValue = False
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString
            Dim strSQL As String = "SELECT * FROM tblSettings"
            ' The adapter opens and closes the connection itself during Fill, so no explicit
            ' connection handling is needed.
            Dim da As New OleDb.OleDbDataAdapter(strSQL, strCon)
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow
                dr = dt.Rows.Item(0)
                returnValue = dr.Item("tblSetVAT")
                ' When a row is found, the function returns here, so the lines after it run only
                ' for an empty table.
                Return returnValue
            End If
            da.Update(dt)
            da.Dispose()
            strCon = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Reading VAT Settings", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            returnValue = False
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Tax rate from the first tblSettings row. Null, an empty table or an error all give 0.
    ''' </summary>
    Public Function Get_VAT_Value() As Decimal
        Dim returnValue As Decimal
        Dim dt As New DataTable
        returnValue = 0.0
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString
            Dim strSQL As String = "SELECT * FROM tblSettings"
            Dim da As New OleDb.OleDbDataAdapter(strSQL, strCon)
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow
                dr = dt.Rows.Item(0)
                returnValue = CheckDBNull(dr.Item("tblSetTaxValue"), enumObjectType.DecType)
            End If
            da.Dispose()
            strCon = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, _
                "Error Retrieving Tax Value", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Reads one named field from the first tblSettings row as text; the whole row is fetched on
    ''' every call. A null value or an empty table gives "". An unknown field name throws inside the
    ''' Try, so the message names the field and "" is returned.
    ''' </summary>
    Public Function Get_Settings_Value(ByVal Field As String) As String
        Dim returnValue As String
        Dim dt As New DataTable
        returnValue = ""
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString
            Dim strSQL As String = "SELECT * FROM tblSettings"
            Dim da As New OleDb.OleDbDataAdapter(strSQL, strCon)
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow
                dr = dt.Rows.Item(0)
                returnValue = CheckDBNull(dr.Item(Field))
            End If
            da.Dispose()
            strCon = Nothing
        Catch ex As Exception
            MessageBox.Show(Field & " - " & ex.Message, _
                "Error Retrieving Settings", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Works with a Date internally but returns String, so the Date is converted to text on return.
    ''' A null field, an empty table or an error gives the text of the current date and time.
    ''' </summary>
    Public Function Get_Settings_Date_Value(ByVal Field As String) As String
        Dim returnValue As Date
        Dim dt As New DataTable
        returnValue = Now
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString
            Dim strSQL As String = "SELECT * FROM tblSettings"
            Dim da As New OleDb.OleDbDataAdapter(strSQL, strCon)
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow
                dr = dt.Rows.Item(0)
                returnValue = CheckDBNull(dr.Item(Field), enumObjectType.DatType)
            End If
            da.Dispose()
            strCon = Nothing
        Catch ex As Exception
            MessageBox.Show(Field & " - " & ex.Message, _
                "Error Retrieving Settings", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Integer form of Get_Settings_Value. A null or an empty table gives 0, and a non-numeric
    ''' value fails the conversion, which shows the error and returns 0.
    ''' </summary>
    Public Function Get_Settings_Int_Value(ByVal Field As String) As Integer
        Dim returnValue As Integer
        Dim dt As New DataTable
        returnValue = 0
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString
            Dim strSQL As String = "SELECT * FROM tblSettings"
            Dim da As New OleDb.OleDbDataAdapter(strSQL, strCon)
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow
                dr = dt.Rows.Item(0)
                returnValue = CheckDBNull(dr.Item(Field), enumObjectType.IntType)
            End If
            da.Dispose()
            strCon = Nothing
        Catch ex As Exception
            MessageBox.Show(Field & " - " & ex.Message, _
                "Error Retrieving Settings", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Reads one field of the user whose tblUsersID equals UserID. When no user matches, or the
    ''' field is null, the result is "".
    ''' </summary>
    Public Function Get_User_Value(ByVal UserID As Integer, ByVal Field As String) As String
        Dim returnValue As String
        Dim dt As New DataTable
        returnValue = ""
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString
            Dim strSQL As String = "SELECT * FROM tblUsers WHERE tblUsersID = " & CStr(UserID)
            Dim da As New OleDb.OleDbDataAdapter(strSQL, strCon)
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow
                dr = dt.Rows.Item(0)
                returnValue = CheckDBNull(dr.Item(Field))
            End If
            da.Dispose()
            strCon = Nothing
        Catch ex As Exception
            MessageBox.Show(Field & " - " & ex.Message, _
                "Error Retrieving Settings", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Returns emlName and, unless JustTitle is set, appends " - Created on:" and the creation
    ''' value as text. Because CheckDBNull uses its string default here, a null creation date adds
    ''' nothing after the colon.
    ''' </summary>
    Public Function Get_Email_Summary(ByVal EmailID As Integer, ByVal JustTitle As Boolean) As String
        Dim returnValue As String
        Dim dt As New DataTable
        returnValue = ""
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString
            Dim strSQL As String = "SELECT * FROM tblEmail WHERE emlEmailID = " & EmailID
            Dim da As New OleDb.OleDbDataAdapter(strSQL, strCon)
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow
                dr = dt.Rows.Item(0)
                returnValue = CheckDBNull(dr.Item("emlName"))
                If JustTitle = False Then
                    returnValue = returnValue & " - Created on:" & CheckDBNull(dr.Item("emlCreated_dt"))
                End If
            End If
            da.Dispose()
            strCon = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, _
                "Error Retrieving Email Summary", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Returns the strIDField value of the row in strTable whose LastInsert is True, then clears
    ''' the flag, so a second call returns 0 until another row is flagged. The caller must set
    ''' LastInsert on the new row before calling. With no flagged row, the result is 0.
    ''' </summary>
    Public Function Get_Table_Identity(ByVal strTable, ByVal strIDField) As Integer
        Dim returnValue As Integer
        Dim dt As New DataTable
        returnValue = 0
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString
            Dim strSQL As String = "select * FROM " & strTable & " WHERE LastInsert = " & True
            Dim da As New OleDb.OleDbDataAdapter(strSQL, strCon)
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow
                dr = dt.Rows.Item(0)
                returnValue = CheckDBNull(dr.Item(strIDField), enumObjectType.IntType)
            End If
            da.Dispose()
            strCon = Nothing
            ' The reset runs only when the read succeeded, and it runs even when no flagged row
            ' was found.
            Reset_Table_Identity(strTable)
        Catch ex As Exception
            MessageBox.Show(ex.Message, _
                "Error Retrieving Auto Number", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Sets LastInsert to 0 on every flagged row in strTable, not just one. The inner Finally
    ''' closes the connection even when the update fails, and the outer Catch then reports the
    ''' error.
    ''' </summary>
    Public Sub Reset_Table_Identity(ByVal strTable As String)
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString
            Dim strSQL As String = "Update " & strTable & " SET LastInsert = 0 WHERE LastInsert = " & CStr(True)
            Dim conn As Object = New OleDb.OleDbConnection(strCon)
            Try
                conn.Open()
                Dim cmd As Object = New OleDb.OleDbCommand(strSQL, conn)
                cmd.ExecuteNonQuery()
            Finally
                conn.close()
            End Try
            strCon = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, _
                "Error Resetting Insert Flag", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the highest invInvoiceID. An empty tblInvoice makes Max return NULL, which becomes
    ''' 0.
    ''' </summary>
    Public Function Get_Last_Invoice_ID() As Integer
        Dim returnValue As Integer
        Dim dt As New DataTable
        returnValue = 0
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString
            'grab the highest invoice/quote id.
            ' should be the last invoice created.
            Dim strSQL As String = "SELECT Max(tblInvoice.invInvoiceID) AS MaxID FROM tblInvoice"
            Dim da As New OleDb.OleDbDataAdapter(strSQL, strCon)
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow
                dr = dt.Rows.Item(0)
                returnValue = CheckDBNull(dr.Item("MaxID"), enumObjectType.IntType)
            End If
            da.Dispose()
            strCon = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, _
                "Error Finding the Last Invoice Created", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' returnValue starts as False, so a missing terms row, a null flag that fails conversion, or
    ''' any error all give False.
    ''' </summary>
    Public Function Get_PaymentTerms_Paid(ByVal TermsID As Integer) As Boolean
        Dim returnValue As Boolean
        Dim dt As New DataTable
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString
            Dim strSQL As String = "SELECT * FROM plPaymentTerms WHERE plPaymentTermsID = " & CStr(TermsID)
            Dim da As New OleDb.OleDbDataAdapter(strSQL, strCon)
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow
                dr = dt.Rows.Item(0)
                returnValue = dr.Item("plPaymentTermsPaid")
            End If
            da.Dispose()
            strCon = Nothing
        Catch ex As Exception
            MessageBox.Show("Get_PaymentTerms_Paid - " & ex.Message, _
                "Error Retrieving Payment Value", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return returnValue
    End Function

    Public Sub Update_Table_Value(ByVal strTable As String, ByVal strFieldID As String, _
                                    ByVal intID As Integer, ByVal strField As String, _
                                    Optional ByVal intValue As Integer = 0, _
                                    Optional ByVal strValue As String = "")
        Dim returnValue As String
        Dim dt As New DataTable
        returnValue = ""
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString
            Dim strSQL As String = "Update " & strTable & " SET " & strField & " = ? WHERE " & strFieldID & " = " & CStr(intID)
            If strValue = "" Then
                strSQL = "Update " & strTable & " SET " & strField & " = " & CStr(intValue) & " WHERE " & strFieldID & " = " & CStr(intID)
            End If
            Dim da As New OleDb.OleDbDataAdapter(strSQL, strCon)
            If strValue <> "" Then
                da.SelectCommand.Parameters.AddWithValue("@Value", strValue)
            End If
            ' Fill runs the UPDATE as the adapter's select command. An UPDATE returns no rows, so
            ' dt stays empty and nothing is read back.
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow
                dr = dt.Rows.Item(0)
                returnValue = CheckDBNull(dr.Item(strField))
            End If
            da.Dispose()
            strCon = Nothing
        Catch ex As Exception
            MessageBox.Show(strField & " - " & ex.Message, _
                "Error Updating Table", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces placeholder tokens in an email template. Both &lt;InvoiceNum&gt; and
    ''' &lt;QuoteNum&gt; take InvoiceNum, and the company, user name and position are fetched from
    ''' the database on every call, even when those tokens are absent. Replace is case-sensitive;
    ''' for example, "Dear &lt;ClientFirst&gt;," with ClientFirst "Ann" becomes "Dear Ann,", while
    ''' "&lt;clientfirst&gt;" is left as it is. The capacity of 250 is only a starting size, and the
    ''' builder grows as needed.
    ''' </summary>
    Public Function Replace_Email_Defaults(ByVal strOrig As String, ByVal InvoiceID As Integer, ByVal ClientName As String, ByVal InvoiceNum As String, ByVal ClientFirst As String, ByVal ClientLast As String) As String
        Dim strData As New System.Text.StringBuilder(strOrig, 250)
        strData.Replace("<InvoiceNum>", InvoiceNum)
        strData.Replace("<QuoteNum>", InvoiceNum)
        strData.Replace("<ClientName>", ClientName)
        strData.Replace("<ClientFirst>", ClientFirst)
        strData.Replace("<ClientLast>", ClientLast)
        strData.Replace("<CompanyName>", Get_Settings_Value("tblSetCompName"))
        strData.Replace("<CurrentUser>", Get_User_Value(glbIntUser, "tblUsersName"))
        strData.Replace("<UserPosition>", Get_User_Value(glbIntUser, "tblUsersPosition"))
        Return strData.ToString
    End Function

    ''' <summary>
    ''' The result is always the empty string. A read error is shown in a message box.
    ''' </summary>
    Public Function Copy_Invoice(ByVal origInvID As Integer) As String
        Dim dt As New DataTable
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString

            Dim strSQL As String = "SELECT * FROM tblInvoice WHERE invInvoiceID = " & CStr(origInvID)
            Dim da As New OleDb.OleDbDataAdapter(strSQL, strCon)
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                dt.ImportRow(dt.Rows.Item(0))
            End If
            da.Update(dt)
            da.Dispose()
            strCon = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, _
                "Copy Invoice - Error Reading Invoice", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Writes iNumber to tblSetExtra of the settings row, only when the tblSetID read back is above
    ''' 0. The ID arrives as text and is converted to Integer; an empty settings table gives "",
    ''' which fails that conversion. Every exception here is discarded without any message.
    ''' </summary>
    Public Sub Save_Days_Number(ByVal iNumber As Integer)
        Try
            Dim dbID As Integer = 0
            dbID = Get_Settings_Value("tblSetID")
            If dbID > 0 Then
                Dim strCon As String = My.Settings.cleanersmateConnectionString
                Dim cnn As New OleDb.OleDbConnection
                cnn.ConnectionString = strCon
                cnn.Open()
                Dim Command As String = "UPDATE tblSettings SET tblSetExtra = " & iNumber & " WHERE tblSetID = " & dbID
                Dim cm As New OleDb.OleDbCommand(Command, cnn)
                cm.ExecuteNonQuery()
                cnn.Close()
                cnn.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs any SQL text and returns the first result table, or Nothing when anything fails, so
    ''' callers must check for Nothing. The DataTable holds its own copy of the rows, so it stays
    ''' usable after the connection is closed in Finally.
    ''' </summary>
    Public Function Create_DataTable(ByVal strSQL As String) As DataTable
        Dim ds As DataSet
        Dim Results As DataTable
        Results = Nothing
        Try
            Dim cnn As New OleDb.OleDbConnection(My.Settings.cleanersmateConnectionString)
            Try
                cnn.Open()
                Dim command As OleDb.OleDbCommand = New OleDb.OleDbCommand(strSQL, cnn)
                Dim da As New OleDb.OleDbDataAdapter
                da.SelectCommand = command

                ds = New DataSet()
                da.Fill(ds, "Results")

                Results = ds.Tables(0)
            Finally
                cnn.Close()
                cnn.Dispose()
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message, _
                "Error Creating Data Table", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return Results
    End Function

    ''' <summary>
    ''' FileInfo.Exists is False for a folder or for a path that cannot be accessed. An empty or
    ''' malformed path makes the FileInfo constructor throw.
    ''' </summary>
    Public Function FileExists(ByVal FileFullPath As String) As Boolean
        Dim tempFile As New IO.FileInfo(FileFullPath)
        Return tempFile.Exists
    End Function

    ''' <summary>
    ''' Unlike VB's Left, Substring does not clamp the length: fncLeft("abc", 5) throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Function fncLeft(ByVal str As String, ByVal index As Integer) As String
        Dim s As String = str.Substring(0, index)
        Return s
    End Function

    ''' <summary>
    ''' Takes the last index characters; for example, fncRight("abcdef", 2) gives "ef". An index
    ''' greater than the length throws.
    ''' </summary>
    Function fncRight(ByVal str As String, ByVal index As Integer) As String
        Dim s As String = str.Substring(str.Length - index)
        Return s
    End Function

    ''' <summary>
    ''' True whenever My.Application.License returns an object; the key itself is not examined here.
    ''' </summary>
    Public Function Is_Licensed() As Boolean

        Dim currentLicense As IxroNex.Licensing.AuthenticatedLicense
        currentLicense = My.Application.License
        If currentLicense Is Nothing Then
            Is_Licensed = False
        Else
            Is_Licensed = True
        End If

    End Function

    ''' <summary>
    ''' The license is not checked for Nothing, so calling this when Is_Licensed is False raises
    ''' NullReferenceException.
    ''' </summary>
    Public Function Get_Key() As String
        Dim currentLicense As IxroNex.Licensing.AuthenticatedLicense
        currentLicense = My.Application.License
        Get_Key = currentLicense.LicenseKey
    End Function

    ''' <summary>
    ''' Reads at most one row so that the DataTable gets the table's columns, then looks up fldName
    ''' among them. Unlike the other helpers there is no Catch, so an error such as a missing table
    ''' reaches the caller after Finally closes the connection. It uses the connection string it is
    ''' given, not the application setting.
    ''' </summary>
    Public Function DoesFieldExist(ByVal tblName As String, ByVal fldName As String, ByVal cnnStr As String) As Boolean
        Dim cnn As New System.Data.OleDb.OleDbConnection(cnnStr)
        Try
            cnn.Open()
            Dim dt As New DataTable
            Dim _ExistingFieldIndex As Integer
            Dim strSQL As String = "Select TOP 1 * from " & tblName
            Dim da As New System.Data.OleDb.OleDbDataAdapter(strSQL, cnn)
            da.Fill(dt)
            _ExistingFieldIndex = dt.Columns.IndexOf(fldName)
            If _ExistingFieldIndex = -1 Then
                DoesFieldExist = False
            Else
                DoesFieldExist = True
            End If
            dt.Dispose()
        Finally
            cnn.Close()
            cnn.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' TypeID 1 gives the next invoice number, one above the highest invSeqInv. TypeID 2 gives the
    ''' next quote number, the larger of one above the highest invSeqQuo and one above the highest
    ''' quoSeqQuo, so the numbers stay unique across both tables. For example, maxima of 12 and 15
    ''' give 13 and 16, and the result is 16. Empty tables give Max NULL, which becomes 0 and then
    ''' 1. Any other TypeID leaves the query text empty, the Fill fails, and the result is 0.
    ''' </summary>
    Public Function GetNextSequenceNumber(ByVal TypeID As Integer) As Integer
        Dim returnValue As Integer
        Dim dtI As New DataTable
        Dim dtQ As New DataTable
        Dim iV As Integer = 0
        Dim qV As Integer = 0
        Dim TableName As String = ""
        Dim strSQL As String = ""

        ' determines which sequence num
        Select Case TypeID
            Case 1
                strSQL = "SELECT Max(tblInvoice.invSeqInv) AS MaxSeqValue FROM tblInvoice"
            Case 2
                strSQL = "SELECT Max(tblInvoice.invSeqQuo) AS MaxSeqValue FROM tblInvoice"
                ' TableName holds the second query's text, used only for TypeID 2.
                TableName = "SELECT Max(tblQuote.quoSeqQuo) AS MaxSeqValue FROM tblQuote"
        End Select

        returnValue = 0
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString
            Dim daI As New OleDb.OleDbDataAdapter(strSQL, strCon)
            Dim daQ As New OleDb.OleDbDataAdapter(TableName, strCon)
            daI.Fill(dtI)
            If dtI.Rows.Count > 0 Then
                Dim dr As DataRow
                dr = dtI.Rows.Item(0)
                iV = CheckDBNull(dr.Item("MaxSeqValue"), enumObjectType.IntType)
                iV = iV + 1 ' automatically increament by 1
            End If
            If TypeID = 2 Then
                daQ.Fill(dtQ)
                If dtQ.Rows.Count > 0 Then
                    Dim dr As DataRow
                    dr = dtQ.Rows.Item(0)
                    qV = CheckDBNull(dr.Item("MaxSeqValue"), enumObjectType.IntType)
                    qV = qV + 1 ' automatically increament by 1
                End If
            Else
                qV = 0
            End If
            daI.Dispose()
            daQ.Dispose()
            strCon = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, _
                "Error Retrieving Sequence Number", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' This picks the larger value; on a tie, or when qV stayed 0 for TypeID 1, iV is returned.
        If iV > qV Then
            returnValue = iV
        ElseIf qV > iV Then
            returnValue = qV
        Else
            returnValue = iV
        End If

        Return returnValue
    End Function


    ''' <summary>
    ''' Strips brackets, dashes, dots, plus signs and spaces, then normalises the number to the 44
    ''' prefix. It returns the digits when the result looks like a mobile number, and otherwise a
    ''' code: "1" when the number does not begin 447, "2" when the digits after 44 are not 10 long,
    ''' and "3" when an exception occurs. For example, "07700 900123" becomes "447700900123", and
    ''' "+44 (0)7700 900123" becomes "4407700900123", which the 4407 step turns into the same
    ''' "447700900123".
    ''' </summary>
    Public Function FormatMobileNumber(ByVal MobileNumber As String) As String
        Dim returnvalue As String
        Try
            MobileNumber = Replace(MobileNumber, ")", "")
            MobileNumber = Replace(MobileNumber, "(", "")
            MobileNumber = Replace(MobileNumber, "-", "")
            MobileNumber = Replace(MobileNumber, ".", "")
            MobileNumber = Replace(MobileNumber, "+", "")
            MobileNumber = Replace(MobileNumber, Space(1), "")

            '' if is starts with 44 its formatted correctly
            '' if starts with a zero change it to 44
            '' if it does not start with either, add 44 in from

            If Left(MobileNumber, 2) <> "44" Then
                ' This check comes first, so after a prefix is added the next test sees a leading
                ' "4" and cannot apply a second time.
                If Left(MobileNumber, 1) <> "0" Then
                    MobileNumber = "44" & MobileNumber
                End If
                If Left(MobileNumber, 1) = "0" Then
                    MobileNumber = "44" & MobileNumber.Substring(1)
                End If
            End If
            ' check if the mobile number entered starts with a 07 as this is standard for a mobile
            If Left(MobileNumber, 4) = "4407" Then
                MobileNumber = "447" & MobileNumber.Substring(4)
            End If
            ' The length check excludes the "44", so a valid result is 12 digits in all, such as
            ' "447700900123".
            If Left(MobileNumber, 3) = "447" Then
                If Len(MobileNumber.Substring(2)) = 10 Then
                    returnvalue = MobileNumber
                Else
                    returnvalue = "2"
                End If
            Else
                returnvalue = "1"
            End If
        Catch ex As Exception
            returnvalue = "3"
        End Try
        Return returnvalue
    End Function

    ''' <summary>
    ''' Sums invInvoiceTotal over every invoice of the client. A client with no invoices yields no
    ''' group row, so the result stays 0.
    ''' </summary>
    Public Function Get_Client_Invoice_Total(ByVal ClientID As Integer) As Double
        Dim returnValue As Double
        Dim dt As New DataTable
        returnValue = 0.0
        Try
            Dim strCon As String = My.Settings.cleanersmateConnectionString
            Dim strSQL As String = "SELECT tblInvoice.invClientID, Sum(tblInvoice.invInvoiceTotal) AS InvoiceTotal FROM(tblInvoice) GROUP BY tblInvoice.invClientID HAVING tblInvoice.invClientID = " & CStr(ClientID)
            Dim da As New OleDb.OleDbDataAdapter(strSQL, strCon)
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow
                dr = dt.Rows.Item(0)
                returnValue = CheckDBNull(dr.Item("InvoiceTotal"), enumObjectType.DblType)
            End If
            da.Dispose()
            strCon = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, _
                "Error getting the Total Spend", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Mono's number box takes no value from an edit that follows code setting the text it already
    ''' shows, so before its binding is written it takes the number it shows, within its range.
    ''' </summary>
    Public Sub Take_Shown_Number(ByVal box As NumericUpDown)
        ' Only numeric text is taken, and it is clamped to the box's range; for example, with
        ' Minimum 0 and Maximum 100, "150" sets 100. Non-numeric text leaves Value unchanged.
        ' Setting Value raises ValueChanged when the number differs from the current one.
        If IsNumeric(box.Text) Then box.Value = Math.Min(Math.Max(CDec(box.Text), box.Minimum), box.Maximum)
    End Sub

End Module
