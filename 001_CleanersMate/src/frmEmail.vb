Public Class frmEmail

    ''' <summary>
    ''' Holds a Boolean; True is stored as -1, and the later comparisons with True still match it.
    ''' </summary>
    Dim passNew As Integer
    Dim emailPrevControl As Object
    Dim saveFailed As Boolean
  
    Public Sub New(ByVal blnNew As Boolean)
        InitializeComponent()
        passNew = blnNew

    End Sub

  Public Sub Navigator_Buttons_Show(ByVal blnShow As Boolean)

        BindingNavigatorAddNewItem.Enabled = blnShow
        BindingNavigatorMoveFirstItem.Enabled = blnShow
        BindingNavigatorMoveLastItem.Enabled = blnShow
        BindingNavigatorMoveNextItem.Enabled = blnShow
        BindingNavigatorMovePreviousItem.Enabled = blnShow
        BindingNavigatorPositionItem.Enabled = blnShow

     End Sub
    ''''''''''''''''''''''''''''''''''''''
    '' set_New_Defaults
    '''''''''''''''''''''''''''''''''''''
    Private Sub Set_New_Defaults()
        'date defaults
        EmlCreated_dtNullDateTimePicker.Value = Now()
    End Sub

    ''''''''''''''''''''''''''''''''''''''''
    '' save procedures
    ''''''''''''''''''''''''''''''''''''''''
    Private Sub Save_Record()

        ' Validate pushes pending control edits into the bound row, and EndEdit commits that row
        ' before Update writes the table. Errors are shown and recorded in saveFailed for the
        ' callers.
        saveFailed = False
        Try
            ' Validate the datatable before saving
            Me.Validate()
            ' Boxes filled in code, and the focused one, were not validated, and Mono's EndEdit
            ' writes only validated ones.
            For Each b As Binding In Me.TblEmailBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next

            'update record

            Me.TblEmailBindingSource.EndEdit()
            Me.TblEmailTableAdapter.Update(Me.CleanersmateDataSet.tblEmail)
        Catch err As Exception
            MessageBox.Show(err.Message, "Error Saving Email Template", MessageBoxButtons.OK, MessageBoxIcon.Error)
            saveFailed = True
        End Try
       
    End Sub

    Private Sub TblEmailBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Save_Record()
    End Sub

    Private Sub frmEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblEmailTableAdapter.Fill(Me.CleanersmateDataSet.tblEmail)
        Dim totRecords As Integer
        totRecords = TblEmailBindingSource.Count
        ' An empty table also starts a new record, so the form never opens with nothing bound.
        If passNew = True Or totRecords = 0 Then
            TblEmailBindingSource.AddNew()
            ' Mono's AddNew leaves the position where it was.
            TblEmailBindingSource.Position = TblEmailBindingSource.Count - 1
            'hide any navigator we don't want the operator to use when adding a new record
            Navigator_Buttons_Show(False)
            Set_New_Defaults()

        End If
        ' Starts on the name box, so insert buttons do nothing until the subject or body has had
        ' focus.
        emailPrevControl = EmlNameTextBox
    End Sub

 
    ''' <summary>
    ''' The navigator's AddNewItem is Nothing, so the row is added here, as frmEmail_Load adds one.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Mono's AddNew leaves a row without writing its boxes to it.
        For Each b As Binding In TblEmailBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
        TblEmailBindingSource.AddNew()
        ' Mono's AddNew leaves the position where it was.
        TblEmailBindingSource.Position = TblEmailBindingSource.Count - 1
        'hide any navigator we don't want the operator to use when adding a new record
        Navigator_Buttons_Show(False)
        Set_New_Defaults()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If MessageBox.Show("Are you sure you want to Delete this Email?", "Delete Email", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            'delete current record and save
            TblEmailBindingSource.RemoveCurrent()
            Save_Record()
        End If
    End Sub

    Private Sub TblInvoiceBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblInvoiceBindingNavigatorSaveItem.Click
        Save_Record()
        Navigator_Buttons_Show(True)
        ' Once saved, the record is no longer new, so btnSave stops returning a selection.
        passNew = False
    End Sub

    Private Sub btnGetFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetFile.Click
        opnFile.Title = "Select Email Attachment"
        If opnFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            EmlAttachLocTextBox.Text = opnFile.FileName
        End If

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Save_Record()
        If saveFailed Then Exit Sub
        ' set global define
        If passNew = True Then
            Dim objTmp As Object
            objTmp = TblEmailBindingSource.Current
            Try
                ' Fails when there is no current row, which gives Cancel instead of Yes.
                gblSelectedEmail = objTmp.row.Item("emlEmailID")
                Me.DialogResult = DialogResult.Yes
            Catch
                Me.DialogResult = DialogResult.Cancel
            End Try

        End If

        ' When shown as a dialog, closing with no result set gives Cancel to the caller.
        Me.Close()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Save_Record()
        If saveFailed Then Exit Sub
       
        Dim objTmp As Object
        objTmp = TblEmailBindingSource.Current
        Try
            ' Fails when there is no current row, which gives Cancel instead of Yes.
            gblSelectedEmail = objTmp.row.Item("emlEmailID")
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        Catch
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End Try

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub invEmailControls_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmlSubjectTextBox.GotFocus, EmlBodyTextBox.GotFocus

        emailPrevControl = sender

    End Sub

    Private Sub btnInserts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClientTitle.Click, btnClientFirst.Click, btnClientInitial.Click, btnClientLast.Click

        ' Clicking an insert button takes the focus, so the target is the last subject or body box
        ' that had it.
        If emailPrevControl.Name = "EmlSubjectTextBox" Or emailPrevControl.Name = "EmlBodyTextBox" Then
            'set region text to merge point and replace current selected text
            emailPrevControl.selectedtext = sender.tag
            emailPrevControl.focus()

        End If


    End Sub

    Private Sub btnTestEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestEmail.Click
        Save_Record()
       
        Dim objTmp As Object
        objTmp = TblEmailBindingSource.Current
        Try
            gblSelectedEmail = objTmp.row.Item("emlEmailID")
        Catch
            Exit Sub
        End Try

        Dim frm As New frmSendEmail
        frm.ShowDialog()
        frm.Dispose()

    End Sub
End Class
