''' <summary>
''' Login form that loads the user table and either signs in automatically or checks the typed
''' password against the selected user's stored password. Success sets glbIntUser and hides the form
''' with DialogResult OK; Cancel hides it with DialogResult Cancel.
''' </summary>
Public Class frmLogin
    Private Sub TblUsersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TblUsersBindingSource.EndEdit()
        Me.TblUsersTableAdapter.Update(Me.CleanersmateDataSet.tblUsers)

    End Sub

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.TblUsersTableAdapter.Fill(Me.CleanersmateDataSet.tblUsers)
            'if there is only one user in the system, ask for no password and make that user the logged in user
            If TblUsersBindingSource.Count > 1 Then Exit Sub
            ' When the table is empty, glbIntUser falls back to 1; when it holds exactly one row,
            ' the next line replaces that with the row's ID.
            glbIntUser = 1
            If TblUsersBindingSource.Count = 1 Then glbIntUser = CInt(CType(TblUsersBindingSource.Current, System.Data.DataRowView)("tblUsersID"))
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Hide()
        Catch ex As Exception
            MessageBox.Show("The CleanersMate database could not be found!" & vbCrLf & _
                            "If this is the first time you have used this Software, you should try re-installing it." & vbCrLf & _
                            "If you have used the system previously, you should attempt to restore a backup of your data!", "Missing Database", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' A failed fill shows a warning and closes the form without setting glbIntUser.
            Close()
        End Try
       

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Dim currentUser As System.Data.DataRowView = CType(TblUsersBindingSource.Current, System.Data.DataRowView)
            Dim storedPassword As String = String.Empty
            If currentUser IsNot Nothing Then
                storedPassword = Convert.ToString(currentUser("tblUsersPassword"))
            End If
            ' The comparison is exact and case-sensitive; with no current row the stored password
            ' stays empty.
            If txtPassword.Text = storedPassword Then
                glbIntUser = currentUser("tblUsersID")
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Hide()
            Else
                MessageBox.Show("You have entered an incorrect password for the selected user.", "Incorrect Password", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error During Login", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        
    End Sub

    Private Sub TblUsersIDComboBox_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblUsersIDComboBox.DropDownClosed
        ' Moves the binding source to the row whose ID matches the dropdown choice, so btnOK_Click
        ' reads that user's password and ID.
        TblUsersBindingSource.Position = TblUsersBindingSource.Find("tblUsersID", TblUsersIDComboBox.SelectedValue)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' The form is hidden rather than closed, as on success.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub
End Class
