' Builds the quote form's client summary and the price columns of the quote lines grid, which is a
' banded grid view. Package rows from tblPackage become unbound "Package<ID>" columns in the
' packages band. Their expressions raise each line's base price by the package percentage, and
' QuoteFeaturesID chooses the base formula. Each maintenance plan from tblMaintenance gets its own
' band of "MaintItem<ID>" columns that divide or discount a package column, so those package
' columns need to be in the grid for the maintenance columns to give values. Default_Packages and
' Default_Maintenance also tick the matching entries in the package and plan check lists, and each
' routine reports errors in a message box instead of raising them.
Imports DevExpress.Utils
Imports System.Data.OleDb
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Drawing
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors

Imports DevExpress.Utils.Drawing

Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Data

Partial Public Class frmQuoteMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills rtxtClient with the client's name, address and phone numbers, one non-empty value per
    ''' line; existing text is kept unless it is empty or overWrite is True.
    ''' </summary>
    Private Sub Get_Client_Data(ByVal overWrite As Boolean)
        Dim SQLstr As String
        Dim strData As String = ""

        If (rtxtClient.Text = "") Or overWrite = True Then
            Try
                Dim cnnstring As String = My.Settings.CleanersMateConnectionString
                ' The right join keeps the client row even when cliTitleID has no match in
                ' plTitle; plTitleValue then reads as empty and no title is printed.
                SQLstr = "SELECT tblClient.*, plTitle.plTitleValue " & _
                    "FROM  plTitle RIGHT JOIN tblClient ON plTitle.plTitleId = tblClient.cliTitleID " & _
                    "WHERE cliClientID = " & passClientID
                Using cnn As OleDbConnection = New OleDbConnection(cnnstring)
                    cnn.Open()
                    Dim cmd As OleDbCommand = New OleDbCommand(SQLstr, cnn)

                    Using reader As OleDbDataReader = cmd.ExecuteReader()
                        ' If more than one row comes back, each row's text is appended directly
                        ' after the previous row's last value.
                        While reader.Read

                            Dim strCompany, strAdd1, strAdd2, strAdd3, strTown, strCounty, strPostcode, strHome As String
                            Dim strMobile, strTel, strTitle, strFirst, strLast, strName As String

                            strCompany = reader("cliBusinessName").ToString
                            strTitle = reader("plTitleValue").ToString
                            ' A trailing space is added only to non-empty parts, so title "Mr", an
                            ' empty first name and last name "Smith" give "Mr Smith" without a
                            ' double space.
                            If strTitle <> "" Then
                                strTitle = strTitle & " "
                            End If
                            strFirst = reader("cliClientFirstName").ToString
                            If strFirst <> "" Then
                                strFirst = strFirst & " "
                            End If
                            strLast = reader("cliClientLastName").ToString

                            ' Each empty field is skipped entirely, so no blank lines appear; the
                            ' mobile number comes last and gets no trailing newline.
                            strData = strData & IIf(strCompany = "", "", strCompany & vbNewLine)
                            strName = IIf(strTitle = "", "", strTitle) & IIf(strFirst = "", "", strFirst) & IIf(strLast = "", "", strLast)
                            strData = strData & IIf(strName = "", "", strName & vbNewLine)

                            strAdd1 = reader("cliAdd1").ToString
                            strAdd2 = reader("cliAdd2").ToString
                            strAdd3 = reader("cliAdd3").ToString
                            strTown = reader("cliTown").ToString
                            strCounty = reader("cliCounty").ToString
                            strPostcode = reader("cliPostCode").ToString

                            strHome = reader("cliHomeTel").ToString
                            strTel = reader("cliWorkTel").ToString
                            strMobile = reader("cliMobile").ToString

                            strData = strData _
                                & IIf(strAdd1 = "", "", strAdd1 & vbNewLine) _
                                & IIf(strAdd2 = "", "", strAdd2 & vbNewLine) _
                                & IIf(strAdd3 = "", "", strAdd3 & vbNewLine) _
                                & IIf(strTown = "", "", strTown & vbNewLine) _
                                & IIf(strCounty = "", "", strCounty & vbNewLine) _
                                & IIf(strPostcode = "", "", strPostcode & vbNewLine) _
                                & IIf(strHome = "", "", strHome & vbNewLine) _
                                & IIf(strTel = "", "", strTel & vbNewLine) _
                                & IIf(strMobile = "", "", strMobile)

                        End While
                    End Using

                    cnn.Close()
                    cnn.Dispose()
                    cmd.Dispose()

                    cnnstring = Nothing
                    SQLstr = Nothing
                End Using

                ' This assignment runs only after the reader finishes. A query with no rows sets
                ' the box to empty, while an exception leaves its previous text in place.
                rtxtClient.Text = strData

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Retrieving Client Information")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Adds a package column for each selected package and ticks that package in chkdPackages. An
    ''' empty strIDs loads the default packages of the current quote type; otherwise strIDs is a
    ''' comma-separated list of package IDs.
    ''' </summary>
    Public Sub Default_Packages(ByVal strIDs As String)
        Dim SQLstr As String
        Dim dtblPackage As New DataTable
        Dim drowPackage As DataRow
        Dim cnnstring As String


        Try
            cnnstring = My.Settings.CleanersMateConnectionString
            If strIDs = "" Then
                SQLstr = "SELECT * FROM tblPackage " & _
                    "WHERE tblPackageTypeID = " & passQuoteType & " AND tblPackageDefault = TRUE"
            Else
                ' Each entry is trimmed and kept only if it parses as an integer, then rewritten
                ' from the parsed value, so "3, x ,7" yields "IN (3,7)" and only integer text
                ' reaches the SQL.
                Dim lstIDs As New List(Of String)
                For Each strID As String In strIDs.Split(","c)
                    Dim intID As Integer
                    If Integer.TryParse(strID.Trim, intID) Then lstIDs.Add(intID.ToString)
                Next
                SQLstr = "SELECT * FROM tblPackage " & _
                    "WHERE tblPackageID IN (" & String.Join(",", lstIDs) & ")"
            End If

            Dim datapackage As New OleDbDataAdapter(SQLstr, cnnstring)
            datapackage.Fill(dtblPackage)

            If dtblPackage.Rows.Count > 0 Then
                For Each drowPackage In dtblPackage.Rows

                    Dim strName As String
                    Dim amt As Decimal
                    Dim fieldname As String

                    strName = utils.CheckDBNull(drowPackage.Item("tblPackageName"), utils.enumObjectType.StrType)
                    ' amt is the stored package percentage; PackageColumn_Add divides it by 100.
                    amt = utils.CheckDBNull(drowPackage.Item("tblPackageAmt"), utils.enumObjectType.DecType)

                    ' The field name "Package" plus the ID is the key AddPackageColumns searches
                    ' for and maintenance item expressions reference as [PackageN].
                    fieldname = "Package" & drowPackage.Item("tblPackageID").ToString

                    Call PackageColumn_Add(strName, fieldname, amt)

                    ' Compares the package ID with the bound row of each check list item, so every
                    ' list entry for that package is ticked.
                    For i As Integer = 0 To chkdPackages.ItemCount - 1
                        Dim drv As DataRowView = CType(chkdPackages.GetItem(i), DataRowView)

                        If drowPackage.Item("tblPackageID") = drv.Item("tblPackageID") Then
                            chkdPackages.SetItemCheckState(i, CheckState.Checked)
                        End If
                    Next

                Next
            End If

            datapackage.Dispose()


            cnnstring = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Creating Packages", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Adds or removes the column for one package, keyed by its "Package&lt;ID&gt;" field name.
    ''' With colDelete False an existing column is left as is, so repeated calls add no duplicates.
    ''' With colDelete True the column is removed if found, and nothing happens if it is absent.
    ''' </summary>
    Public Sub AddPackageColumns(ByVal PackageID As Integer, ByVal colDelete As Boolean)
        Dim fieldname As String
        Dim bolColExists As Boolean
        Dim SQLstr As String

        Dim dtblPackage As New DataTable
        Dim drowPackage As DataRow

        bolColExists = False

        Try
            Dim cnnstring As String = My.Settings.CleanersMateConnectionString
            SQLstr = "SELECT * FROM tblPackage WHERE tblPackageID = " & PackageID

            Dim datapackage As New OleDbDataAdapter(SQLstr, cnnstring)
            datapackage.Fill(dtblPackage)


            For Each drowPackage In dtblPackage.Rows
                Dim strPackage As String
                Dim amt As Double

                fieldname = "Package" & drowPackage.Item("tblPackageID").ToString

                For Each col As BandedGrid.BandedGridColumn In Me.bndPackages.Columns
                    If col.FieldName = fieldname Then
                        bolColExists = True
                        If colDelete = True Then
                            ' Exit For right after the removal stops the loop before it moves on
                            ' through the collection it just changed.
                            Me.bndPackages.Columns.Remove(col)
                        End If
                        Exit For
                    End If
                Next

                If bolColExists = False And colDelete = False Then
                    strPackage = utils.CheckDBNull(drowPackage.Item("tblPackageName"), utils.enumObjectType.StrType)
                    ' amt is read as Double here, while Default_Packages reads a Decimal; both
                    ' reach PackageColumn_Add as Double.
                    amt = utils.CheckDBNull(drowPackage.Item("tblPackageAmt"), utils.enumObjectType.DblType)

                    Call PackageColumn_Add(strPackage, fieldname, amt)

                End If
            Next

            datapackage.Dispose()

            cnnstring = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Adding Package", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Creates an unbound decimal column that shows currency and sums in the footer, then adds it
    ''' to grdvwQuoteLines and to the packages band. dblAmt arrives as the package percentage.
    ''' </summary>
    Public Sub PackageColumn_Add(ByVal strName As String, ByVal strFieldName As String, ByVal dblAmt As Double)
        Try
            Dim colText As New BandedGrid.BandedGridColumn

            colText.Caption = strName
            colText.Visible = True
            colText.FieldName = strFieldName
            colText.DisplayFormat.FormatType = FormatType.Numeric
            colText.DisplayFormat.FormatString = "c2"
            colText.OptionsFilter.AllowFilter = False
            colText.OptionsColumn.TabStop = False

            colText.MinWidth = 65
            colText.AppearanceCell.BackColor = Color.AliceBlue
            colText.AppearanceCell.Options.UseBackColor = True
            colText.AppearanceHeader.Options.UseTextOptions = True
            colText.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            colText.AppearanceHeader.TextOptions.WordWrap = WordWrap.Wrap
            colText.UnboundType = DevExpress.Data.UnboundColumnType.Decimal

            ' Converts the percentage to a fraction, so 15 becomes 0.15, which is the multiplier
            ' in the expressions below.
            dblAmt = dblAmt / 100

            ' The base price formula depends on QuoteFeaturesID; for any value other than 1, 2 or
            ' 3 no expression is set on the column.
            Select Case QuoteFeaturesID

                ' Base is steps times item price on stairs lines and area times item price
                ' otherwise, with a null price counted as 0; the result is base plus base times
                ' the fraction. Example: area 20, price 2.50 and fraction 0.15 give 50 + 7.50 =
                ' 57.50.
                Case 1
                    colText.UnboundExpression = "Iif([qitIsStairs]==True," _
                        & "([qitSteps] * IsNull([calcItemPrice],0)) + (([qitSteps] * IsNull([calcItemPrice],0)) * " & dblAmt.ToString & ")," _
                        & "([calcTotalArea] * IsNull([calcItemPrice],0)) + (([calcTotalArea] * IsNull([calcItemPrice],0)) * " & dblAmt.ToString & "))"
                ' The location percentage is applied first and the package fraction then applies
                ' to that adjusted total. Example: base 50, calcLocationPcnt 10 and fraction 0.15
                ' give 55 + 8.25 = 63.25.
                Case 2
                    colText.UnboundExpression = "([calcTotalArea] * IsNull([calcItemPrice],0)) + ([calcTotalArea] * IsNull([calcItemPrice],0)) * (calcLocationPcnt / 100) + ((([calcTotalArea] * IsNull([calcItemPrice],0)) + ([calcTotalArea] * IsNull([calcItemPrice],0)) * (calcLocationPcnt / 100)) * " & dblAmt.ToString & ")"
                ' Base is the sum of seats, places and backs, each times its own price with nulls
                ' as 0, raised by the fraction the same way, so base 40 with fraction 0.1 gives
                ' 44.
                Case 3
                    colText.UnboundExpression = "(([qitSeats]*IsNull([calcBasesPrice],0)) + ([qitPlaces]*IsNull([calcPlacesPrice],0)) + ([qitBacks]*IsNull([calcBacksPrice],0))) + ((([qitSeats]*IsNull([calcBasesPrice],0)) + ([qitPlaces]*IsNull([calcPlacesPrice],0)) + ([qitBacks]*IsNull([calcBacksPrice],0))) * " & dblAmt & ") "

            End Select

            colText.SummaryItem.SummaryType = SummaryItemType.Sum
            colText.SummaryItem.DisplayFormat = "{0:c2}"

            'Add columns to the grid
            grdvwQuoteLines.Columns.AddRange(New BandedGrid.BandedGridColumn() {colText})
            bndPackages.Columns.Add(colText)

            Me.bndPackages.OptionsBand.Reset()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Adding Package Column", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Works like Default_Packages but for maintenance plans. An empty strIDs loads the quote
    ''' type's default plans, otherwise the parsed comma-separated IDs. Each plan gets a band of
    ''' columns and is ticked in chkdMaintenancePlans.
    ''' </summary>
    Public Sub Default_Maintenance(ByVal strIDs As String)
        Dim SQLstr As String
        Dim dtblMaint As New DataTable
        Dim drowMaint As DataRow
        Dim cnnstring As String


        Try
            cnnstring = My.Settings.CleanersMateConnectionString
            If strIDs = "" Then
                SQLstr = "SELECT * FROM tblMaintenance " & _
                    "WHERE tblPackageTypeID = " & passQuoteType & " AND tblMaintenanceDefault = TRUE"
            Else
                Dim lstIDs As New List(Of String)
                For Each strID As String In strIDs.Split(","c)
                    Dim intID As Integer
                    ' Same integer filter as in Default_Packages, so only parsed whole numbers
                    ' enter the IN list.
                    If Integer.TryParse(strID.Trim, intID) Then lstIDs.Add(intID.ToString)
                Next
                SQLstr = "SELECT * FROM tblMaintenance " & _
                    "WHERE tblMaintenanceID IN (" & String.Join(",", lstIDs) & ")"
            End If

            Dim datapackage As New OleDbDataAdapter(SQLstr, cnnstring)
            datapackage.Fill(dtblMaint)

            If dtblMaint.Rows.Count > 0 Then
                For Each drowMaint In dtblMaint.Rows

                    Dim strName As String
                    Dim newBand As BandedGrid.GridBand
                    Dim intMaintID As Integer
                    Dim bolSucc As Boolean

                    strName = utils.CheckDBNull(drowMaint.Item("tblMaintenanceName"), utils.enumObjectType.StrType)
                    intMaintID = utils.CheckDBNull(drowMaint.Item("tblMaintenanceID"), utils.enumObjectType.IntType)

                    newBand = grdvwQuoteLines.Bands.Item(strName)
                    bolSucc = AddMaintenanceBand(newBand, intMaintID, strName)

                    ' A plan is ticked only when AddMaintenanceBand reports that its band was
                    ' created.
                    If bolSucc = True Then
                        For i As Integer = 0 To chkdMaintenancePlans.ItemCount - 1
                            Dim drv As DataRowView = CType(chkdMaintenancePlans.GetItem(i), DataRowView)

                            If drowMaint.Item("tblMaintenanceID") = drv.Item("tblMaintenanceID") Then
                                chkdMaintenancePlans.SetItemCheckState(i, CheckState.Checked)
                            End If
                        Next
                    End If
                Next
            End If

            datapackage.Dispose()


            cnnstring = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Creating Packages", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a band captioned strBand and fills it with the plan's item columns, but only when
    ''' CheckPackageExists returns True for the maintenance ID. Returns True in that case and False
    ''' otherwise or on an error.
    ''' </summary>
    Public Function AddMaintenanceBand(ByVal newband As DevExpress.XtraGrid.Views.BandedGrid.GridBand, ByVal intMaintenanceID As Integer, ByVal strBand As String) As Boolean
        Try

            If CheckPackageExists(intMaintenanceID) Then

                newband = Me.grdvwQuoteLines.Bands.AddBand(strBand)
                ' The band's Name is the same text that AddMaintenanceColumns passes to Bands.Item
                ' to find the band it fills.
                newband.Name = strBand
                newband.AppearanceHeader.Options.UseTextOptions = True
                newband.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
                newband.AppearanceHeader.TextOptions.WordWrap = WordWrap.Wrap
                newband.Tag = 1

                ' Runs only after the band has been added and named, since the column routine
                ' looks the band up by that name.
                Call AddMaintenanceColumns(intMaintenanceID, strBand)

                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Adding Maintenance Package", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' For each item of the maintenance plan, adds an unbound currency column
    ''' "MaintItem&lt;ItemID&gt;" to the view and to the band named myBand, priced from the package
    ''' column the item refers to.
    ''' </summary>
    Public Sub AddMaintenanceColumns(ByVal MaintID As Integer, ByVal myBand As String)
        Dim SQLstr As String

        Dim dtblMaint As New DataTable
        Dim drowMaint As DataRow

        Try
            Dim cnnstring As String = My.Settings.CleanersMateConnectionString
            SQLstr = "SELECT * FROM tblMaintenanceItem " & _
                "WHERE tblMaintenanceItemMaintenanceID = " & MaintID

            Dim datamaint As New OleDbDataAdapter(SQLstr, cnnstring)
            datamaint.Fill(dtblMaint)


            For Each drowMaint In dtblMaint.Rows
                Dim strMaint As String
                Dim intPackageID As Integer


                Dim split, pcnt As Integer
                Dim newBand As BandedGrid.GridBand
                Dim newColumn As BandedGrid.BandedGridColumn

                strMaint = utils.CheckDBNull(drowMaint.Item("tblMaintenanceItemName"), utils.enumObjectType.StrType)

                split = utils.CheckDBNull(drowMaint.Item("tblMaintenanceItemSplit"), utils.enumObjectType.IntType)
                ' pcnt is an Integer, so the percentage read here is converted to a whole number.
                pcnt = utils.CheckDBNull(drowMaint.Item("tblMaintenanceItemPercent"), utils.enumObjectType.DblType)
                intPackageID = utils.CheckDBNull(drowMaint.Item("tblMaintenanceItemPackageID"), utils.enumObjectType.IntType)

                newBand = Me.grdvwQuoteLines.Bands.Item(myBand)

                newColumn = New BandedGrid.BandedGridColumn
                newColumn.Caption = strMaint
                newColumn.Visible = True
                newColumn.FieldName = "MaintItem" & drowMaint.Item("tblMaintenanceItemID").ToString
                newColumn.DisplayFormat.FormatType = FormatType.Numeric
                newColumn.DisplayFormat.FormatString = "c2"
                newColumn.OptionsFilter.AllowFilter = False
                newColumn.OptionsColumn.TabStop = False

                newColumn.MinWidth = 65
                newColumn.AppearanceCell.BackColor = Color.LightYellow
                newColumn.AppearanceCell.Options.UseBackColor = True
                newColumn.AppearanceHeader.Options.UseTextOptions = True
                newColumn.AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
                newColumn.AppearanceHeader.TextOptions.WordWrap = WordWrap.Wrap
                newColumn.UnboundType = DevExpress.Data.UnboundColumnType.Decimal

                ' Split takes precedence over percent: split 12 on a package value of 120 gives
                ' 10, while percent 10 on 120 gives 120 * 90 / 100 = 108. If both are 0 no
                ' expression is set.
                If split > 0 Then
                    ' The expression references the package column by its field name, so it only
                    ' yields values while a column with that field name is in grdvwQuoteLines.
                    newColumn.UnboundExpression = "[Package" & intPackageID & "] / " & split.ToString
                ElseIf pcnt > 0 Then
                    newColumn.UnboundExpression = "[Package" & intPackageID & "] * (100 - " & pcnt.ToString & ") /100"
                End If

                newColumn.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                newColumn.SummaryItem.DisplayFormat = "{0:c2}"
                grdvwQuoteLines.Columns.AddRange(New BandedGrid.BandedGridColumn() {newColumn})
                newBand.Columns.Add(newColumn)

            Next

            datamaint.Dispose()


            cnnstring = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Adding Maintenance Plans", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
