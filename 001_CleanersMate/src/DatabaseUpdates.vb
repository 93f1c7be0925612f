''' <summary>
''' The database updates that the startup runs every time, once the database file is in place. Each
''' brings a database made by an older version up to the shape that Data\cleanersmate.sql gives a
''' new one, and leaves a database it has already updated as it is: a column is added only when
''' DoesFieldExist does not find it, and Do_Updates goes by the version held in tblSetVersion.
''' Errors reach the startup, which reports them.
''' </summary>
Module DatabaseUpdates

    ''' <summary>The database version that Do_Updates brings a database up to.</summary>
    Public Const DB_VERSION As Integer = 2

    ''' <summary>
    ''' The tax rate and its name in the settings, and the rate used on each invoice and line.
    ''' A database that had no tax fields gets the UK's VAT at 20%.
    ''' </summary>
    Public Sub Insert_Tax_Fields()
        Dim cnnStr As String = My.Settings.cleanersmateConnectionString
        If Not DoesFieldExist("tblSettings", "tblSetTaxLabel", cnnStr) Then
            Add_Fields("tblSettings", "tblSetTaxLabel TEXT(50)", "tblSetTaxValue CURRENCY")
            Execute_SQL("UPDATE tblSettings SET tblSetTaxLabel = ?, tblSetTaxValue = ?", "VAT", 20D)
        End If
        Add_Fields("tblInvoice", "invVATValue CURRENCY")
        Add_Fields("tblInvoiceDetails", "detDetailsVATValue CURRENCY")
    End Sub

    ''' <summary>
    ''' The client search query, made again when it lacks the columns the search list shows.
    ''' </summary>
    Public Sub SearchProc_Update()
        Dim cnnStr As String = My.Settings.cleanersmateConnectionString
        Dim blnCurrent As Boolean
        Try
            blnCurrent = DoesFieldExist("qrySearchResults", "cliCreated_dt", cnnStr) And DoesFieldExist("qrySearchResults", "Mobile", cnnStr)
        Catch ex As Exception
            ' No such query yet.
            blnCurrent = False
        End Try
        If blnCurrent Then Exit Sub
        Try
            Execute_SQL("DROP VIEW qrySearchResults")
        Catch ex As Exception
            ' Nothing to drop.
        End Try
        Execute_SQL("CREATE VIEW qrySearchResults AS " & _
            "SELECT tblClient.cliClientID, plClientType.plClientTypeID, tblClient.cliClientRef AS Reference, " & _
            "tblClient.cliClientLastName AS [Last Name], tblClient.cliClientFirstName AS [First Name], " & _
            "tblClient.cliAdd1 AS [Address 1], tblClient.cliAdd2 AS [Address 2], tblClient.cliTown AS Town, " & _
            "tblClient.cliPostCode AS PostCode, plClientType.plClientTypeValue AS Type, " & _
            "tblClient.cliHomeTel AS [Home Tel], tblClient.cliWorkTel AS [Work Tel], tblClient.cliMobile AS Mobile, " & _
            "tblClient.cliCreated_dt " & _
            "FROM tblClient LEFT JOIN plClientType ON tblClient.cliClientTypeID = plClientType.plClientTypeID " & _
            "ORDER BY tblClient.cliClientLastName, tblClient.cliClientFirstName")
    End Sub

    ''' <summary>
    ''' Version 1.4: the calendar's working day and view, the region, invoice and quote sequence
    ''' numbers, the delivery charge's print option and the client's business details.
    ''' </summary>
    Public Sub ver1_4_Update()
        Dim cnnStr As String = My.Settings.cleanersmateConnectionString
        If Not DoesFieldExist("tblSettings", "tblSetCalWorkStart", cnnStr) Then
            Add_Fields("tblSettings", "tblSetCalWorkStart DATETIME", "tblSetCalWorkEnd DATETIME")
            Execute_SQL("UPDATE tblSettings SET tblSetCalWorkStart = ?, tblSetCalWorkEnd = ?", #12/30/1899 8:00:00 AM#, #12/30/1899 6:00:00 PM#)
        End If
        Add_Fields("tblSettings", "tblSetCalView TINYINT", "tblSetRegionID SMALLINT")
        Add_Fields("tblInvoice", "invSeqInv INTEGER", "invSeqQuo INTEGER", "invPrintDelivery YESNO")
        Add_Fields("tblClient", "cliBusinessName TEXT(100)", "cliFaxNo TEXT(30)", "cliAccess TEXT(50)")
    End Sub

    ''' <summary>
    ''' Version 1.4.1: sending mail on the screen's thread, the invoice logo, users on the calendar,
    ''' the appointment's resource and the date an invoice was paid.
    ''' </summary>
    Public Sub ver1_4_1_Update()
        Add_Fields("tblSettings", "tblSetOE YESNO", "tblSetInvlogo OLEOBJECT", "tblSetCalShowUsers YESNO")
        Add_Fields("tblAppointment", "appResourceID INTEGER")
        Add_Fields("tblInvoice", "invInvoicePaid_dt DATETIME")
    End Sub

    ''' <summary>
    ''' The updates since 1.4.1, numbered by tblSetVersion: 1 the quote's dimensions option, the mail
    ''' port and the text message account; 2 the client files folder, the company mobile and the
    ''' client's files and department.
    ''' </summary>
    Public Sub Do_Updates()
        Add_Fields("tblSettings", "tblSetVersion INTEGER")
        Dim intVersion As Integer = Get_Settings_Int_Value("tblSetVersion")
        If intVersion >= DB_VERSION Then Exit Sub
        If intVersion < 1 Then
            Add_Fields("tblSettings", "tblSetQuoHideDimensions YESNO", "tblSetSMTPPort INTEGER", "tblSettxtUser TEXT(50)", _
                       "tblSettxtPass TEXT(50)", "tblSettxtURL TEXT(60)", "tblSettxtFrom TEXT(11)", "tblSettxtURLCredit TEXT(60)")
        End If
        If intVersion < 2 Then
            Add_Fields("tblSettings", "tblSetFilesLoc TEXT(250)", "tblSetCompMob TEXT(25)")
            Add_Fields("tblClient", "cliFilesLoc TEXT(250)", "cliDept TEXT(200)")
        End If
        Execute_SQL("UPDATE tblSettings SET tblSetVersion = ?", DB_VERSION)
    End Sub

    ''' <summary>
    ''' Adds each field ("name TYPE", Jet's type names) that the table does not have yet.
    ''' </summary>
    Private Sub Add_Fields(ByVal tblName As String, ByVal ParamArray fields() As String)
        Dim cnnStr As String = My.Settings.cleanersmateConnectionString
        For Each strField As String In fields
            If Not DoesFieldExist(tblName, strField.Split(" "c)(0), cnnStr) Then
                Execute_SQL("ALTER TABLE " & tblName & " ADD COLUMN " & strField)
            End If
        Next
    End Sub

    Private Sub Execute_SQL(ByVal strSQL As String, ByVal ParamArray values() As Object)
        Using cnn As New OleDb.OleDbConnection(My.Settings.cleanersmateConnectionString)
            cnn.Open()
            Dim cmd As New OleDb.OleDbCommand(strSQL, cnn)
            For Each value As Object In values
                cmd.Parameters.AddWithValue("?", value)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Module
