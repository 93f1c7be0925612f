' Opens a quote editor for a new or an existing quote and shapes its line grid to the quote's
' type. The constructor only stores the type, client and quote ids. Load fills every lookup and
' quote table, then either adds and binds a new quote row or filters to the saved one. After that
' it runs client loading, GetBulkDiscounts and Do_Setup in that order. Do_Setup reads the type's
' features, filters the package, maintenance and location sources, sets the grid bands through
' ShowHideColumns, applies default or saved packages according to newQuote, and fills the
' dropdowns.
Partial Public Class frmQuoteMaster
    Inherits System.Windows.Forms.Form

    Dim BulkDiscount_DT As New DataTable
    Dim Location_DT As New DataTable
    Dim ftrTable As New Hashtable

    ''' <summary>
    ''' A quote id of 0 makes Load create a new quote row; any other value is treated as the key of
    ''' a saved quote.
    ''' </summary>
    Sub New(ByVal intTypeID As Integer, ByVal intClientID As Integer, ByVal intQuoteID As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        passQuoteType = intTypeID
        passClientID = intClientID
        passQuoteID = intQuoteID
    End Sub

    Private Sub frmQuoteMaster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All tables are filled before any binding source filter is set, so each filter below
        ' works over the complete data.
        Me.PlSubtractionReasonTableAdapter.Fill(Me.CleanersmateDataSet.plSubtractionReason)
        Me.TblPackageTableAdapter.Fill(Me.CleanersmateDataSet.tblPackage)
        Me.TblMaintenanceTableAdapter.Fill(Me.CleanersmateDataSet.tblMaintenance)
        Me.TblPackageItemTableAdapter.Fill(Me.CleanersmateDataSet.tblPackageItem)
        Me.TblPackageLocationTableAdapter.Fill(Me.CleanersmateDataSet.tblPackageLocation)
        Me.TblQuoteTableAdapter.Fill(Me.CleanersmateDataSet.tblQuote)
        Me.TblQuoteItemTableAdapter.Fill(Me.CleanersmateDataSet.tblQuoteItem)

        ' The setting is stored as an integer, so any nonzero value starts with dimensions hidden.
        Dim blnHideDimensions As Boolean = CBool(Get_Settings_Int_Value("tblSetQuoHideDimensions"))
        chkHideDimensions.Checked = blnHideDimensions

        Try
            'Note is this a existing quote or a new quote
            If passQuoteID = 0 Then
                ' A New Quote
                newQuote = True
                ' AddNew creates the quote row in the dataset only; nothing is written to the
                ' database here.
                TblQuoteBindingSource.AddNew()
                ' Mono's AddNew leaves the position on the row that was current.
                TblQuoteBindingSource.Position = TblQuoteBindingSource.Count - 1
                QuoClientIDTextBox.Text = CStr(passClientID)
                ' The key assigned to the new row is read back so the quote lines can be filtered
                ' to it before the quote is ever saved.
                passQuoteID = CInt(TblQuoteBindingSource.Current("quoQuoteID"))
                TblQuoteItemBindingSource.Filter = "qitQuoteID = " & CStr(passQuoteID)
                quoQuoteCreatedDate.Value = Now()
                QuoTypeIDTextBox.Text = CStr(passQuoteType)
            Else
                'An existing quote
                newQuote = False
                'Fill the data
                TblQuoteBindingSource.Filter = "quoQuoteID = " & CStr(passQuoteID)
                ' For a saved quote, the quote type is read from the bound text box, so it
                ' reflects the row the quote filter has just made current.
                TblQuoteItemBindingSource.Filter = "qitQuoteID = " & CStr(passQuoteID)
                'Fill the passQuoteType value based on saved data
                passQuoteType = CInt(QuoTypeIDTextBox.Text)
            End If

            'Get the Client data
            Get_Client_Data(False)
            'Get the Bulk Discount data
            GetBulkDiscounts()
            'Configure the quote based on Quote Type
            Do_Setup()
        Catch ex As Exception
            ' Any failure, such as a saved quote whose type text cannot be converted, skips the
            ' rest of setup and leaves the form open after this message.
            MessageBox.Show(ex.Message, "Error Loading Quote Master")
        Finally
            ' Runs on success and on error, so the default cursor always comes back.
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub


    Sub Do_Setup()
        ''WARN use of Tag here will not work on a future re-build
        bndData.Tag = 10
        ' These Tag values are set before ShowHideColumns runs.
        bndPackages.Tag = 1

        Dim QuoteType As New DataTypes.QuoteType
        Dim QuoteFeatures As New DataTypes.QuoteFeatures

        ' The features record is looked up through the type's FeaturesID, so the quote type must
        ' be loaded first.
        QuoteType = DataTypes.QuoteType.GetData(passQuoteType)
        QuoteFeatures = DataTypes.QuoteFeatures.GetData(QuoteType.FeaturesID)

        'Filter Packages, Maintenance by Package type
        TblPackageBindingSource.Filter = "tblPackageTypeID = " & passQuoteType
        ' passQuoteType is an Integer, so concatenating it always produces a numeric filter
        ' expression.
        TblMaintenanceBindingSource.Filter = "tblPackageTypeID = " & passQuoteType

        ' Set Header title.
        lblHeader.Text = QuoteType.Type & " Quotation"

        'Set Locations Name
        Dim detTxt As String = QuoteType.Details
        'Filter the package location table for deatils table based on Package Type
        TblPackageLocationBindingSource.Filter = "plPackageLocationTypeID = " & passQuoteType

        'Also filter the location items for the respective items of the particular type
        TblPackageItemBindingSource.Filter = "plPackageItemTypeID = " & passQuoteType

        Try
            ' The caption is changed only when the type has Details text; for example, Details
            ' "Room" gives the null text "[Select Room]".
            If detTxt <> "" Then
                grdvwQuoteLines.Columns("qitLocation").Caption = detTxt
                grdQuotes.RepositoryItems("repCboLocation").NullText = "[Select " & detTxt & "]"
            End If

            ' The features value is kept in a shared field and also selects the band layout in the
            ' next call.
            QuoteFeaturesID = QuoteFeatures.Features

            ShowHideColumns(True, QuoteFeaturesID)

            'load defaults for new quotes and load saved quotes for existing
            If newQuote = True Then
                ' Defaults run only for new quotes; saved quotes reapply their stored package and
                ' maintenance lists.
                Setup_Defaults()
            Else
                Setup_Saved()
            End If

            'Object Variables to be used below
            Dim plLocRow As DataRowView
            Dim plSubRow As DataRowView

            'add Package locations to location dropdown
            For Each plLocRow In TblPackageLocationBindingSource.List
                ' Items are appended, not replaced; the source was filtered to this quote type
                ' above, so only that type's locations are listed.
                repCboLocation.Items.Add(plLocRow("plPackageLocationValue"))
            Next

            'add subtraction reasons to reason dropdown
            For Each plSubRow In PlSubtractionReasonBindingSource.List
                repCboSubReason.Items.Add(plSubRow("plSubtractionReasonValue"))
            Next

        Catch ex As Exception
            ' An error here stops the remaining steps, so the dropdowns can end up partly filled
            ' or empty.
            MessageBox.Show(ex.Message, "Error during Quote Setup", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Sub Setup_Defaults()
        ' Setup_Saved calls the same two methods with the stored list text instead.
        Default_Packages("")
        Default_Maintenance("")
    End Sub

    Sub Setup_Saved()
        ' CheckDBNull turns a null column into a string, so a null or empty stored list skips the
        ' call entirely.
        If CheckDBNull(TblQuoteBindingSource.Current("quoPackages"), enumObjectType.StrType) <> "" Then
            Default_Packages(CStr(CheckDBNull(TblQuoteBindingSource.Current("quoPackages"), enumObjectType.StrType)))
        End If

        If CheckDBNull(TblQuoteBindingSource.Current("quoMaintPlans"), enumObjectType.StrType) <> "" Then
            Default_Maintenance(CStr(CheckDBNull(TblQuoteBindingSource.Current("quoMaintPlans"), enumObjectType.StrType)))
        End If
    End Sub

    Sub GetBulkDiscounts()
        Try
            ' The adapter builds its own connection from this string, and Fill opens and closes
            ' that connection itself.
            Dim strConnString As String = My.Settings.cleanersmateConnectionString
            Dim strSQLLocations As String
            Dim daSQL As OleDb.OleDbDataAdapter

            strSQLLocations = "SELECT * FROM tblBulkDiscount" & _
                                " WHERE tblBulkDiscountTypeID = " & passQuoteType

            daSQL = New OleDb.OleDbDataAdapter(strSQLLocations, strConnString)

            ' Fill adds rows to the form-level table, which keeps them for later discount lookups.
            daSQL.Fill(BulkDiscount_DT)
            daSQL.Dispose()
            strConnString = Nothing

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Bulk Discounts", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' blnShow affects only the bands that belong to the chosen layout, and the other bands are
    ''' forced hidden; a features value other than 1, 2 or 3 changes nothing but the checkbox text.
    ''' </summary>
    Sub ShowHideColumns(ByVal blnShow As Boolean, ByVal FeaturesId As Integer)
        ''Hide columns based on quote type
        chkHideDimensions.Text = "Hide dimensions on print:"
        Select Case FeaturesId
            ' Rectangular area
            Case 1
                grdvwQuoteLines.Bands("bndRect").Visible = blnShow
                grdvwQuoteLines.Bands("bndSteps").Visible = blnShow
                grdvwQuoteLines.Bands("bndRect").OptionsBand.ShowInCustomizationForm = True
                grdvwQuoteLines.Bands("bndCirc").Visible = False
                grdvwQuoteLines.Bands("bndFurniture").Visible = False
                ' The subtraction band is shown only when the subtractions button's Tag holds 2.
                If btnShowSubtractions.Tag = 2 Then
                    grdvwQuoteLines.Bands("bndSubtract").Visible = blnShow
                    grdvwQuoteLines.Bands("bndSubtract").OptionsBand.ShowInCustomizationForm = True
                End If
                ' Circular area
            Case 2
                grdvwQuoteLines.Bands("bndCirc").Visible = blnShow
                grdvwQuoteLines.Bands("bndCirc").OptionsBand.ShowInCustomizationForm = True
                grdvwQuoteLines.Bands("bndRect").Visible = blnShow
                grdvwQuoteLines.Bands("bndRect").OptionsBand.ShowInCustomizationForm = True
                grdvwQuoteLines.Bands("bndFurniture").Visible = False
                grdvwQuoteLines.Bands("bndSteps").Visible = False
                ' This caption overrides the one Do_Setup may have set from the type's Details.
                grdvwQuoteLines.Columns("qitLocation").Caption = "Clean Type"
                If btnShowSubtractions.Tag = 2 Then
                    grdvwQuoteLines.Bands("bndSubtract").Visible = blnShow
                    grdvwQuoteLines.Bands("bndSubtract").OptionsBand.ShowInCustomizationForm = True
                End If
                ' Seats and backs only
            Case 3
                grdvwQuoteLines.Bands("bndFurniture").Visible = blnShow
                grdvwQuoteLines.Bands("bndFurniture").OptionsBand.ShowInCustomizationForm = True
                grdvwQuoteLines.Bands("bndCirc").Visible = False
                grdvwQuoteLines.Bands("bndRect").Visible = False
                grdvwQuoteLines.Bands("bndSubtract").Visible = False
                grdvwQuoteLines.Bands("bndArea").Visible = False
                grdvwQuoteLines.Bands("bndSteps").Visible = False
                ' The doubled ampersand makes WinForms show one literal "&" instead of treating it
                ' as a mnemonic marker.
                chkHideDimensions.Text = "Hide seats && backs on print:"
                ' Seat and back quotes have no subtraction band, so its toggle button is hidden as
                ' well.
                btnShowSubtractions.Visible = False
        End Select
    End Sub

End Class
