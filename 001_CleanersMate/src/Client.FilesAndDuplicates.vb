' Backs the client form's file browser and its duplicate-client check. The file tree's nodes carry
' a "Type" value ("File" or "Folder") and an "Info" FileSystemInfo, and every open, preview,
' delete and add handler branches on the focused node's values. Handlers that change the disk call
' Load_List afterwards. For a new client, edits to the name boxes feed Check_Duplicates, which
' filters ClientDuplicatesBindingSource and shows or hides the duplicates page. A row click stores
' duplicateRowHandle, which the Load button later uses to set passClientID and rerun Client_Load.
Imports System.IO
Imports DevExpress.XtraTreeList.Nodes

Partial Public Class Client
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region "Controls"
#End Region

#Region "Files and Folders"
    ''' <summary>
    ''' Appends one child node under pNode for each file directly in path. Any exception ends the
    ''' loop and is swallowed, so files appended before the failure stay in the tree.
    ''' </summary>
    Private Sub InitFiles(ByVal path As String, ByVal pNode As TreeListNode)
        Try
            Dim ChildFiles() As String = Directory.GetFiles(path)
            For Each child As String In ChildFiles
                Dim fileInfo As New FileInfo(child)
                ' The value array's order (full path, name, last write time, "File", FileInfo)
                ' must match the tree's column order, because other handlers read the "Type" and
                ' "Info" values back by column.
                Dim appendedNode As TreeListNode = treeFiles.AppendNode(New Object() {child, fileInfo.Name, _
                    fileInfo.LastWriteTime, "File", fileInfo}, pNode)
                appendedNode.StateImageIndex = 1
                ' Files are leaves, so the node gets no expand button.
                appendedNode.HasChildren = False
            Next child
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Returns True as soon as path holds at least one file or subdirectory, so an empty folder
    ''' gives False. There is no Try block, so an unreadable or missing path throws to the caller.
    ''' </summary>
    Private Function HasFiles(ByVal path As String) As Boolean

        Dim ChildFiles() As String = Directory.GetFiles(path)
        If ChildFiles.Length > 0 Then
            Return True
        End If

        ChildFiles = Directory.GetDirectories(path)
        If ChildFiles.Length > 0 Then
            Return True
        End If

        Return False

    End Function
    ''' <summary>
    ''' Runs one Directory.GetFiles call per pattern and concatenates the results in pattern order,
    ''' with no sorting.
    ''' </summary>
    Protected Function GetImagesInFolder(ByVal folder As String) As List(Of String)
        Dim mask As String = ("*" _
                    + ("bmp;*tga;*.jpg;*.png;*.gif"))
        Dim masks() As String = mask.Split(New Char() {";"c})
        Dim list As New List(Of String)
        Dim str As String
        Dim files() As String
        For Each str In masks
            files = Directory.GetFiles(folder, str)
            list.AddRange(files)
        Next str
        Return list
    End Function
    Private Sub treeFiles_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles treeFiles.DoubleClick
        Open_File()
    End Sub

    Private Sub fileOpenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fileOpenButton.Click
        Open_File()
    End Sub

    ''' <summary>
    ''' Files and folders both go to Process.Start with their full path, which lets the shell open
    ''' them with their associated program. The Nodes.Count guard keeps FocusedNode from being read
    ''' on an empty tree.
    ''' </summary>
    Public Sub Open_File()
        If treeFiles.Nodes.Count > 0 Then
            If treeFiles.FocusedNode.GetValue("Type").ToString = "File" Then
                Process.Start(TryCast(treeFiles.FocusedNode.GetValue("Info"), FileSystemInfo).FullName)
            End If

            If treeFiles.FocusedNode.GetValue("Type").ToString = "Folder" Then
                Process.Start(TryCast(treeFiles.FocusedNode.GetValue("Info"), FileSystemInfo).FullName)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Shows a preview only for image files. Extensions are compared with their leading dot and
    ''' ignoring case, so "Photo.JPG" has extension ".JPG" and matches ".jpg".
    ''' </summary>
    Private Sub treeFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles treeFiles.Click

        Dim mask As String = ".bmp;.tga;.jpg;.png;.gif;.jpeg"
        Dim masks() As String = mask.Split(New Char() {";"c})
        Dim fileExt As String
        Dim strExt As String

        Dim fileFound As Boolean = False

        If treeFiles.Nodes.Count > 0 Then
            If treeFiles.FocusedNode.GetValue("Type").ToString = "File" Then
                fileExt = TryCast(treeFiles.FocusedNode.GetValue("Info"), FileSystemInfo).Extension
                ' Every non-matching pattern clears the preview before the loop moves on. For
                ' ".png", the first two patterns clear the image and the third starts the load. A
                ' non-image file leaves the preview empty.
                For Each strExt In masks
                    If String.Equals(fileExt, strExt, StringComparison.OrdinalIgnoreCase) Then
                        ' LoadAsync loads the image in the background, so the click handler
                        ' returns before the picture appears.
                        pictFilePreview.LoadAsync(TryCast(treeFiles.FocusedNode.GetValue("Info"), FileSystemInfo).FullName)
                        fileFound = True
                        Exit For
                    Else
                        If Not fileFound Then
                            pictFilePreview.Image = Nothing
                        End If
                    End If
                Next strExt

            End If

            If treeFiles.FocusedNode.GetValue("Type").ToString = "Folder" Then
                pictFilePreview.Image = Nothing
            End If

        Else
            pictFilePreview.Image = Nothing
        End If

    End Sub

    Private Sub filesDeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles filesDeleteButton.Click

        If treeFiles.Nodes.Count > 0 Then

            If treeFiles.FocusedNode.GetValue("Type").ToString = "File" Then
                ' Button2 makes "No" the default answer, so pressing Enter does not delete the
                ' file.
                If MessageBox.Show("Are you sure you want to delete this file from your computer?", "Permanently Delete this File?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    Try
                        File.Delete(TryCast(treeFiles.FocusedNode.GetValue("Info"), FileSystemInfo).FullName)
                    Catch ex As Exception
                        MessageBox.Show("Cannot Delete File" & vbCrLf & ex.Message, "File Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End Try
                End If
            End If

            If treeFiles.FocusedNode.GetValue("Type").ToString = "Folder" Then
                If MessageBox.Show("Are you sure you want to delete this folder, and all the files contained in it from your computer?", "Permanently Delete this Folder?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    Try
                        ' The True argument deletes recursively, so a folder that still has
                        ' contents is removed with everything in it.
                        Directory.Delete(TryCast(treeFiles.FocusedNode.GetValue("Info"), FileSystemInfo).FullName, True)
                    Catch ex As Exception
                        MessageBox.Show("Cannot Delete Folder" & vbCrLf & ex.Message, "Folder Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End Try
                End If
            End If

            ' The list is reloaded after either branch, even when the user answered No.
            Load_List()

        End If

    End Sub

    Private Sub filesViewFolderButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles filesViewFolderButton.Click
        Try
            ' An empty location box is skipped. Any other failure to open the folder shows a
            ' generic message.
            If Me.CliFilesLocTextBox.Text <> "" Then
                Process.Start(Me.CliFilesLocTextBox.Text)
            End If
        Catch ex As Exception
            MessageBox.Show("Cannot open client files folder.", "Error Opening Client Folder", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

    Private Sub filesNewFolderButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles filesNewFolderButton.Click

        Dim newFolderName As String

        ' InputBox returns an empty string when cancelled, which ends the handler without creating
        ' anything.
        newFolderName = InputBox("Enter Folder Name:", "Add New Folder")
        If newFolderName <> "" Then
            newFolderName = Format_Folder_Name(newFolderName)
            ' The formatted name is checked again, so an empty result from Format_Folder_Name also
            ' stops the handler.
            If newFolderName <> "" Then
                ' The target parent follows the focused node. A folder receives the new folder
                ' inside it, a file's parent directory receives it, and otherwise the client files
                ' location does. For example, focusing C:\Clients\A\invoice.pdf and entering
                ' "Receipts" creates C:\Clients\A\Receipts.
                If treeFiles.Nodes.Count > 0 Then
                    If treeFiles.FocusedNode.GetValue("Type").ToString = "Folder" Then
                        newFolderName = TryCast(treeFiles.FocusedNode.GetValue("Info"), FileSystemInfo).FullName & "\" & newFolderName
                    ElseIf treeFiles.FocusedNode.GetValue("Type").ToString = "File" Then
                        newFolderName = Path.GetDirectoryName(TryCast(treeFiles.FocusedNode.GetValue("Info"), FileSystemInfo).FullName) & "\" & newFolderName
                    Else
                        newFolderName = CliFilesLocTextBox.Text & "\" & newFolderName
                    End If
                Else
                    newFolderName = CliFilesLocTextBox.Text & "\" & newFolderName
                End If

                If newFolderName <> "" Then
                    ' CreateDirectory does not fail if the folder already exists.
                    Directory.CreateDirectory(newFolderName)
                    Load_List()
                End If
            End If
        End If

    End Sub

    Private Sub filesAddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles filesAddButton.Click

        ' The copy is done in filedlgNewFile_FileOk once the user confirms a file.
        filedlgNewFile.ShowDialog()

    End Sub

    Private Sub filedlgNewFile_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles filedlgNewFile.FileOk

        Dim strFilename As String
        Dim strPath As String
        Dim strShortName As String

        strFilename = filedlgNewFile.FileName
        Try
            If strFilename <> "" Then
                ' The destination is chosen with the same focused-node rules as the new-folder
                ' handler.
                If treeFiles.Nodes.Count > 0 Then
                    If treeFiles.FocusedNode.GetValue("Type").ToString = "Folder" Then
                        strPath = TryCast(treeFiles.FocusedNode.GetValue("Info"), FileSystemInfo).FullName
                    ElseIf treeFiles.FocusedNode.GetValue("Type").ToString = "File" Then
                        strPath = Path.GetDirectoryName(TryCast(treeFiles.FocusedNode.GetValue("Info"), FileSystemInfo).FullName)
                    Else
                        strPath = CliFilesLocTextBox.Text
                    End If

                Else
                    strPath = CliFilesLocTextBox.Text
                End If

                ' The copy keeps the source's file name, so C:\a\b.txt is copied as b.txt.
                strShortName = Path.GetFileName(strFilename)
                ' This File.Copy overload does not overwrite, so an existing file with the same
                ' name throws, and the Catch below reports it.
                File.Copy(strFilename, Path.Combine(strPath, strShortName))
                Load_List()
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Adding New File", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try


    End Sub

    Private Sub treeFiles_BeforeExpand(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.BeforeExpandEventArgs) Handles treeFiles.BeforeExpand

        ' A non-Nothing Tag marks a node whose children have not been loaded yet. Clearing it
        ' after InitFolders means each node is filled only on its first expansion.
        If e.Node.Tag IsNot Nothing Then
            Me.Cursor = Cursors.WaitCursor
            ' The node's "FullName" display text is used as the folder path.
            InitFolders(e.Node.GetDisplayText("FullName"), e.Node)
            e.Node.Tag = Nothing
            Me.Cursor = Cursors.Default
        End If

    End Sub

#End Region

#Region "Duplicate Clients"
    Private Sub CliBusinessNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliBusinessNameTextBox.TextChanged
        Check_Duplicates()
    End Sub

    Private Sub btnDuplicateKeep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDuplicateKeep.Click
        ' Once set, this flag makes Check_Duplicates do nothing for the rest of this form's edits.
        blnDuplicateKeep = True
        Show_Duplicates(False)
    End Sub

    Private Sub CliClientFirstNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliClientFirstNameTextBox.TextChanged
        Check_Duplicates()
    End Sub

    Private Sub CliClientLastNameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CliClientLastNameTextBox.TextChanged
        Check_Duplicates()
    End Sub

    ''' <summary>
    ''' Runs only while entering a new client who has not been kept. Non-empty boxes become LIKE
    ''' conditions joined by AND. For example, business "Bob's" and first name "Ann" give
    ''' "cliBusinessName like '%Bob''s%' AND cliClientFirstName like '%Ann%'".
    ''' </summary>
    Public Sub Check_Duplicates()

        Dim strWhere As String
        Dim strAND As String

        strAND = ""
        strWhere = ""

        If blnIsNew And Not blnDuplicateKeep Then
            If CliBusinessNameTextBox.Text <> "" Then
                strWhere = "cliBusinessName like '%" & Escape_Filter_Value(CliBusinessNameTextBox.Text) & "%'"
                strAND = " AND "
            End If
            If CliClientFirstNameTextBox.Text <> "" Then
                strWhere = strWhere & strAND & "cliClientFirstName like '%" & Escape_Filter_Value(CliClientFirstNameTextBox.Text) & "%'"
                strAND = " AND "
            End If
            If CliClientLastNameTextBox.Text <> "" Then
                strWhere = strWhere & strAND & "cliClientLastName like '%" & Escape_Filter_Value(CliClientLastNameTextBox.Text) & "%'"
            End If

            ' With all three boxes empty the filter is an empty string, which removes filtering,
            ' so any row in the source shows the duplicates page.
            ClientDuplicatesBindingSource.Filter = strWhere
            If ClientDuplicatesBindingSource.Count > 0 Then
                Show_Duplicates(True)
            Else
                Show_Duplicates(False)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Makes user text literal inside a DataColumn expression LIKE pattern. The wildcards and
    ''' brackets are wrapped in brackets and single quotes are doubled. For example, "50%[x]"
    ''' becomes "50[%][[]x[]]".
    ''' </summary>
    Private Function Escape_Filter_Value(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            Select Case ch
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next ch
        Return sb.ToString()
    End Function

    Private Delegate Sub Show_WaitDelegate(ByVal blnShow As Boolean, ByVal strWait As String)

    Private Sub btnDuplicateLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDuplicateLoad.Click
        Dim ClientRow As DataRow
        Dim swapClientID As String

        ' duplicateRowHandle comes from the last row click. The button stays disabled until a
        ' click, because Show_Duplicates(True) disables it and vwDuplicates_RowCellClick enables
        ' it.
        ClientRow = vwDuplicates.GetDataRow(duplicateRowHandle)
        swapClientID = CStr(ClientRow("cliClientID"))
        pagesDuplicates.Visible = False
        ' Clearing blnIsNew stops Check_Duplicates from reopening the page while Client_Load
        ' refills the name boxes for the chosen client.
        blnIsNew = False
        passClientID = CInt(swapClientID)
        Client_Load(Me, New System.EventArgs())

    End Sub

    ''' <summary>
    ''' Builds the label from the non-empty business, first and last names joined by single spaces.
    ''' For example, an empty business name with "Ann" and "Lee" gives "Selected Client: Ann Lee".
    ''' </summary>
    Private Sub vwDuplicates_RowCellClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles vwDuplicates.RowCellClick

        Dim ClientRow As DataRow
        Dim swapText As String
        Dim displayText As String
        ClientRow = vwDuplicates.GetDataRow(e.RowHandle)
        displayText = ""
        ' Stored so the Load button can fetch this same row later.
        duplicateRowHandle = e.RowHandle
        swapText = CStr(utils.CheckDBNull(ClientRow("cliBusinessName"), utils.enumObjectType.StrType))
        If swapText <> "" Then
            displayText = swapText
        End If
        swapText = CStr(utils.CheckDBNull(ClientRow("cliClientFirstName"), utils.enumObjectType.StrType))
        If swapText <> "" Then
            If displayText <> "" Then
                displayText = displayText & " " & swapText
            Else
                displayText = swapText
            End If
        End If
        swapText = CStr(utils.CheckDBNull(ClientRow("cliClientLastName"), utils.enumObjectType.StrType))
        If swapText <> "" Then
            If displayText <> "" Then
                displayText = displayText & " " & swapText
            Else
                displayText = swapText
            End If
        End If

        lblDuplicateSelected.Text = "Selected Client: " & displayText
        btnDuplicateLoad.Enabled = True

    End Sub

    ''' <summary>
    ''' Hiding just hides the page. Showing also resets the label and disables Load, so a handle
    ''' from an earlier click cannot be loaded until a row is clicked again.
    ''' </summary>
    Public Sub Show_Duplicates(ByVal blnVisible As Boolean)
        Const cBeenVisible As Boolean = True

        If Not blnVisible Then
            pagesDuplicates.Visible = blnVisible

        ElseIf blnVisible = cBeenVisible Then
            pagesDuplicates.Visible = blnVisible
            lblDuplicateSelected.Text = "No Client selected"
            btnDuplicateLoad.Enabled = False
        End If
    End Sub

#End Region


End Class
