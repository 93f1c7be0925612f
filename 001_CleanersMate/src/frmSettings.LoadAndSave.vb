' The settings dialog. On load it fills the lookup, users and settings tables and removes tab
' pages by edition flag. For the Plus and evaluation editions it also binds the calendar-view and
' region combo boxes, then applies the regional label text. Save builds the address summary and
' writes the settings and users tables through their adapters. Save and Cancel both set the dialog
' result from blnSaveOK and hide the form rather than close it. The user buttons add a user, move
' to the chosen user, and delete any user whose ID is above 1.
Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' GetLabelValue fills LabelValue, so each lookup must come before its read. If one lookup
    ''' throws, that label and the ones after it keep their designer text. A region ID above zero
    ''' also removes the texting page, while region 0 keeps it.
    ''' </summary>
    Public Sub Set_Regional()
        Dim lang As Integer = 0
        lang = Get_Settings_Int_Value("tblSetRegionID")
        Try
            Dim strAppName As String = Application.StartupPath

            Dim strXMLLocation As String = strAppName & "\Data\regions.xml"

            ' Load points at this same regions.xml before it reads the language list.
            myXMLSettings.SettingsFile = strXMLLocation
            ' Tax-Registered Title
            myXMLSettings.GetLabelValue("lblTaxRegistered", lang)
            Me.lblTaxRegistered.Text = myXMLSettings.LabelValue
            ' PostCode
            myXMLSettings.GetLabelValue("lblPostCode", lang)
            Me.TblSetCompPostCodeLabel.Text = myXMLSettings.LabelValue
            ' Town
            myXMLSettings.GetLabelValue("lblTown", lang)
            Me.TblSetCompTownLabel.Text = myXMLSettings.LabelValue
            ' County
            myXMLSettings.GetLabelValue("lblCounty", lang)
            Me.TblSetCompCountyLabel.Text = myXMLSettings.LabelValue

        Catch ex As Exception
            MessageBox.Show("Unable to set Language Properties. Default labels will be used", "Error Setting Regional Values")
        End Try

        Try
            If lang > 0 Then
                Me.tabSettings.TabPages.RemoveByKey("pgeTexting")
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The steps run in order: validate, number boxes, binding writes, EndEdit, then Update for
    ''' settings and then users. An exception at any step skips the rest. For example, a failed
    ''' settings Update leaves the users table unwritten and shows the message instead.
    ''' </summary>
    Public Sub Do_Save()
        Try
            Validate()
            ' Each number box takes the number it shows (Mono's, see Take_Shown_Number).
            For Each b As Binding In Me.TblSettingsBindingSource.CurrencyManager.Bindings
                If TypeOf b.Control Is NumericUpDown Then Take_Shown_Number(CType(b.Control, NumericUpDown))
            Next
            ' Boxes filled in code, and the focused one, were not validated, and Mono's EndEdit
            ' writes only validated ones.
            For Each b As Binding In Me.TblSettingsBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            ' EndEdit commits the pending row edit to the DataRow, so the Update after it sees the
            ' change.
            Me.TblSettingsBindingSource.EndEdit()
            Me.TblSettingsTableAdapter.Update(Me.CleanersmateDataSet.tblSettings)
            ' Users follow the same write-then-commit order as settings.
            For Each b As Binding In Me.TblUsersBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            Me.TblUsersBindingSource.EndEdit()
            Me.TblUsersTableAdapter.Update(Me.CleanersmateDataSet.tblUsers)
        Catch ex As Exception
            MessageBox.Show("Error Occurred during save of Settings - " & ex.Message, "Save Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Joins the non-empty address boxes, one per line, into the summary box. Only the postcode
    ''' gets no line break. With Add1 "1 High St", Town "Leeds" and an empty postcode, the summary
    ''' is "1 High St" CRLF "Leeds" CRLF, so it ends with a break.
    ''' </summary>
    Public Sub Create_Address_Summary()
        Dim strEnd As String
        Dim strSummary As String
        strEnd = vbCrLf
        strSummary = ""

        If Not TblSetCompAdd1TextBox.Text = "" Then
            strSummary = strSummary & TblSetCompAdd1TextBox.Text & strEnd
        End If
        If Not TblSetCompAdd2TextBox.Text = "" Then
            strSummary = strSummary & TblSetCompAdd2TextBox.Text & strEnd
        End If
        If Not TblSetCompAdd3TextBox.Text = "" Then
            strSummary = strSummary & TblSetCompAdd3TextBox.Text & strEnd
        End If
        If Not TblSetCompTownTextBox.Text = "" Then
            strSummary = strSummary & TblSetCompTownTextBox.Text & strEnd
        End If
        If Not TblSetCompCountyTextBox.Text = "" Then
            strSummary = strSummary & TblSetCompCountyTextBox.Text & strEnd
        End If
        If Not TblSetCompPostCodeTextBox.Text = "" Then
            strSummary = strSummary & TblSetCompPostCodeTextBox.Text
        End If
        TblSetAddSummaryTextBox.Text = strSummary
    End Sub


    Private Sub frmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PlResourcesTableAdapter.Fill(Me.CleanersmateDataSet.plResources)
        Me.PlUserRoleTableAdapter.Fill(Me.CleanersmateDataSet.plUserRole)
        Me.TblUsersTableAdapter.Fill(Me.CleanersmateDataSet.tblUsers)
        Me.TblSettingsTableAdapter.Fill(Me.CleanersmateDataSet.tblSettings)
        ' With no stored settings row, AddNew gives the bound controls a row to edit. Do_Save then
        ' writes that row as new.
        If Me.TblSettingsBindingSource.Count = 0 Then
            Me.TblSettingsBindingSource.AddNew()
        End If
        If gblIsPlus Or gblIsEval Then
            Dim dt As DataTable
            Dim dcValue As DataColumn
            Dim dcID As DataColumn
            Dim drDayView As DataRow
            Dim drWeekView As DataRow
            Dim drWorkWeekView As DataRow
            Dim drMonthView As DataRow
            ' Build Datatable for Calendar Views
            dt = New DataTable("tblCalViews")
            Try
                dcValue = New DataColumn("Value")
                dcValue.DataType = System.Type.GetType("System.String")
                dt.Columns.Add(dcValue)
                dcID = New DataColumn("ViewID")
                ' The type of tblSetCalView: Mono's combo box finds the stored view only by a value
                ' of the same type.
                dcID.DataType = System.Type.GetType("System.Byte")
                dt.Columns.Add(dcID)
                ' Day View
                drDayView = dt.NewRow
                drDayView("Value") = "Day View"
                drDayView("ViewID") = 0
                dt.Rows.Add(drDayView)
                ' Week View
                drWeekView = dt.NewRow
                drWeekView("Value") = "Week View"
                drWeekView("ViewID") = 1
                dt.Rows.Add(drWeekView)
                ' Work Week View
                drWorkWeekView = dt.NewRow
                drWorkWeekView("Value") = "Work Week View"
                drWorkWeekView("ViewID") = 2
                dt.Rows.Add(drWorkWeekView)
                ' Month View
                drMonthView = dt.NewRow
                drMonthView("Value") = "Month View"
                drMonthView("ViewID") = 3
                dt.Rows.Add(drMonthView)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            ' The text shown comes from Value, while the value stored is ViewID.
            cboCalView.DataSource = dt
            cboCalView.ValueMember = "ViewID"
            cboCalView.DisplayMember = "Value"
            Dim strAppName As String = Application.StartupPath
            Dim strXMLLocation As String = strAppName & "\Data\regions.xml"

            myXMLSettings.SettingsFile = strXMLLocation
            ' Languages is read only after these two calls have run on the regions file.
            myXMLSettings.GetLanguages()
            myXMLSettings.GetLanguageIDs()
            Me.cboRegion.DataSource = myXMLSettings.Languages

        Else
            ' Other editions lose the calendar and region pages, so those combo boxes stay
            ' unbound.
            Me.tabSettings.Controls.RemoveByKey("pgeCalendar")
            Me.tabSettings.Controls.RemoveByKey("pgeRegion")
        End If
        Try
            ' Any edition that is neither Pro nor evaluation loses texting and the quote master
            ' page, and the files-location panel is hidden.
            If Not gblIsPro And Not gblIsEval Then
                Me.tabSettings.TabPages.RemoveByKey("pgeTexting")
                Me.tabSettings.Controls.RemoveByKey("pgeQuoteMaster")
                pnlFilesLocation.Visible = False
            End If
            If gblIsFree Then
                Setup_Free_Version()
            End If
        Catch ex As Exception

        End Try
        ' This runs after the edition checks, so its own removal of the texting page may find the
        ' page already gone.
        Set_Regional()
        Me.datCalendarUpdate.Value = Now

        ' An empty stored path selects option 0 and locks the path box and Browse button. Any
        ' stored path selects option 1 and unlocks both.
        If TblSetFilesLocTextBox.Text = "" Then
            grpClientFilesLocation.SelectedIndex = 0
            TblSetFilesLocTextBox.Enabled = False
            btnClientFilesBrowse.Enabled = False
        Else
            grpClientFilesLocation.SelectedIndex = 1
            TblSetFilesLocTextBox.Enabled = True
            btnClientFilesBrowse.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' With On Error Resume Next, a failed removal does not stop the ones after it. Pages that Load
    ''' already removed, such as texting and quote master, are simply asked for again.
    ''' </summary>
    Public Sub Setup_Free_Version()
        On Error Resume Next
        Me.tabSettings.TabPages.RemoveByKey("pgeInvoices")
        Me.tabSettings.TabPages.RemoveByKey("pgeInvoiceEmail")
        Me.tabSettings.TabPages.RemoveByKey("pgeQuotes")
        Me.tabSettings.TabPages.RemoveByKey("pgeQuoteEmail")
        Me.tabSettings.TabPages.RemoveByKey("pgeCalendar")
        Me.tabSettings.TabPages.RemoveByKey("pgeQuoteMaster")
        Me.tabSettings.TabPages.RemoveByKey("pgeBulkEmail")
        Me.tabSettings.TabPages.RemoveByKey("pgeTexting")
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The summary is built first so its new text is already in the box when Do_Save writes the
        ' bindings.
        Create_Address_Summary()
        Me.Do_Save()
        If blnSaveOK Then
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        Else
            ' Cancel is what a hidden dialog returns; set, it also gives the owner back its input
            ' on Mono, which leaves the owner disabled after a dialog that is only hidden.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
        ' The form is hidden, not closed, so it and its data stay in memory after the result is
        ' set.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Cancel writes nothing to the database. It reports Yes whenever blnSaveOK is already set.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If blnSaveOK Then
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
        Me.Hide()
    End Sub

    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        ' FilterIndex counts from 1, so index 3 selects the JPEG entry.
        opnFile.Filter = "Bitmap files (*.bmp)|*.bmp|GIF Files (*.gif)|*.gif|JPEG Files (*.jpg)|*.jpg"
        'Default file for selection 
        opnFile.FilterIndex = 3
        opnFile.Title = "Open Logo File"
        ' If the file cannot be loaded as an image, the message is shown and the current logo
        ' stays.
        Try
            If (opnFile.ShowDialog() = DialogResult.OK) Then
                ' User chose one. 
                TblSetLogoPictureBox.Image = Drawing.Image.FromFile(opnFile.FileName)
            End If
        Catch ex As Exception
            MessageBox.Show("An error occurred importing your image. Please check the file type and try again.", "Image Import error")
        End Try

    End Sub

    Private Sub btnAddUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddUser.Click
        ' The binding position moves to the new row (Mono's AddNew leaves it), so the name box
        ' edits that row.
        Me.TblUsersBindingSource.AddNew()
        Me.TblUsersBindingSource.Position = Me.TblUsersBindingSource.Count - 1
        TblUsersNameTextBox.Select()
    End Sub

    Private Sub TblUsersIDComboBox_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblUsersIDComboBox.DropDownClosed
        ' Moves the users binding to the row whose tblUsersID matches the chosen entry, so the
        ' user fields show that user.
        Me.TblUsersBindingSource.Position = Me.TblUsersBindingSource.Find("tblUsersID", TblUsersIDComboBox.SelectedValue)
        ' The role can be changed only for IDs above 1. User 1, the default Administrator named in
        ' the delete message, keeps its role.
        If TblUsersIDComboBox.SelectedValue > 1 Then
            TblUsersRoleIDComboBox.Enabled = True
        Else
            TblUsersRoleIDComboBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' RemoveCurrent removes the row only from the binding source. It leaves the database until
    ''' Do_Save runs the users Update.
    ''' </summary>
    Private Sub btnDelUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelUser.Click
        'Validation to avoid deletion of Administrator - no point in recreating it every time Cleaners Mate gets refreshed ...
        Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete user: " & TblUsersNameTextBox.Text & "?", "Delete Selected User", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            If TblUsersIDComboBox.SelectedValue > 1 Then
                Me.TblUsersBindingSource.RemoveCurrent()
            Else
                MessageBox.Show("You cannot delete this user!" & vbCrLf _
                      & "You must have the default Administrator on the system", "You cannot this user", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

End Class
