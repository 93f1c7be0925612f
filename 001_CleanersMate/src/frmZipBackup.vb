' Compresses one folder into a zip archive on a background thread while the form shows progress on
' two bars and a status label. Loading the form with both paths set starts the run: KickoffZipup
' confirms any overwrite, resets the counters and starts DoSave, which adds the folder to a
' ZipFile and saves it. The library raises save-progress events on the worker thread, and each
' handler re-invokes itself on the UI thread before touching controls. ProgressBar1 counts
' finished entries and ProgressBar2 tracks bytes of the current entry. The shared _saveCanceled
' flag lets Cancel or an error stop the save at the next event.
Imports System.IO
Imports Ionic.Zip
Imports Ionic.Zip.ZipProgressEventArgs


Public Class frmZipBackup

    Private passBackupDirectory As String
    Private passSaveFile As String

    ''' <summary>
    ''' Both paths must be non-empty for Load to start zipping.
    ''' </summary>
    Public Sub New(ByVal dirBackup As String, ByVal fileSaveTo As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        passBackupDirectory = dirBackup
        passSaveFile = fileSaveTo

    End Sub

    Private _workerThread As System.Threading.Thread

    Private _saveCanceled As Boolean
    Private _totalBytesAfterCompress As Long
    Private _totalBytesBeforeCompress As Long

    Private _nFilesCompleted As Integer
    ''' <summary>
    ''' Number of right shifts applied to byte counts so that ProgressBar2's range fits in an
    ''' Integer.
    ''' </summary>
    Private _progress2MaxFactor As Integer
    Private _entriesToZip As Integer

    Private Delegate Sub SaveEntryProgress(ByVal e As SaveProgressEventArgs)
    Private Delegate Sub ButtonClick(ByVal sender As Object, ByVal e As EventArgs)


    Private Sub frmZipBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (passBackupDirectory <> "" And passSaveFile <> "") Then
            txtFilesFolder.Text = passBackupDirectory
            txtZipFolder.Text = passSaveFile

            KickoffZipup()
        End If
    End Sub

    Private Sub KickoffZipup()
        Dim directoryToZip As String = passBackupDirectory

        ' If the user answers No, nothing is reset and the form stays idle. A Yes deletes the old
        ' file before the save begins.
        If File.Exists(passSaveFile) Then
            Dim result As DialogResult = MessageBox.Show(String.Format("The file you have specified ({0}) already exists.  Do you want to overwrite this file?", passSaveFile), "Confirmation is Required", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If result <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            Else
                File.Delete(passSaveFile)
            End If

        End If

        _saveCanceled = False
        _nFilesCompleted = 0
        _totalBytesAfterCompress = 0
        _totalBytesBeforeCompress = 0
        Me.btnCancel.Enabled = True
        Me.btnClose.Enabled = False
        lblStatus.Text = "Zipping..."

        Dim options As WorkerOptions = New WorkerOptions
        options.ZipName = passSaveFile
        options.Folder = directoryToZip

        ' kick off the thread that does the zip.
        _workerThread = New System.Threading.Thread(AddressOf Me.DoSave)
        _workerThread.Name = "Zip Saver thread"
        ' The options object reaches DoSave as a plain Object, which is why DoSave casts it back.
        _workerThread.Start(options)
        Me.Cursor = Cursors.WaitCursor
    End Sub


    Private Sub DoSave(ByVal p As Object)
        Dim options As WorkerOptions = TryCast(p, WorkerOptions)
        Try

            Using zip1 As ZipFile = New ZipFile
                zip1.AddDirectory(options.Folder)
                ' This count becomes ProgressBar1's maximum, so the bar fills after one step per
                ' written entry.
                Me._entriesToZip = zip1.EntryFileNames.Count
                SetProgressBars()

                ' The handler is attached after SetProgressBars so the bars are set up before the
                ' first event arrives.
                AddHandler zip1.SaveProgress, AddressOf Me.zip1_SaveProgress
                zip1.Save(options.ZipName)
            End Using
        Catch exc1 As Exception
            MessageBox.Show(String.Format("Exception while zipping: {0}", exc1.Message))
            ' Passing Nothing sends the failure through the cancel path, which marshals to the UI
            ' thread, shows "Canceled..." and resets the controls.
            btnCancel_Click(Nothing, Nothing)
        End Try
    End Sub


    Private Sub zip1_SaveProgress(ByVal sender As Object, ByVal e As SaveProgressEventArgs)
        Select Case e.EventType
            ' Put a little emphasis in the progress bar when the entry is complete
            ' but saving is not complete.
            Case ZipProgressEventType.Saving_AfterWriteEntry
                StepArchiveProgress(e)
            Case ZipProgressEventType.Saving_Completed
                SaveCompleted()
            Case ZipProgressEventType.Saving_EntryBytesRead
                StepEntryProgress(e)

        End Select

        ' This is checked on every event type. Setting e.Cancel asks the library to stop the save.
        If Me._saveCanceled Then
            e.Cancel = True
        End If
    End Sub


    Private Sub StepArchiveProgress(ByVal e As SaveProgressEventArgs)
        On Error Resume Next
        If Me.ProgressBar1.InvokeRequired Then

            ' This is called from the worker thread. Invoke blocks it until the same method runs
            ' on the UI thread.
            Dim d As New SaveEntryProgress(AddressOf StepArchiveProgress)
            Me.ProgressBar1.Invoke(d, New Object() {e})
        Else
            If Not Me._saveCanceled Then
                Me._nFilesCompleted += 1
                Me.ProgressBar1.PerformStep()
                Me._totalBytesAfterCompress += e.CurrentEntry.CompressedSize
                Me._totalBytesBeforeCompress += e.CurrentEntry.UncompressedSize

                ' Setting Maximum back to 1 fills the bar. It also tells StepEntryProgress to
                ' recompute its scale on the next entry's first bytes-read event.
                Me.ProgressBar2.Maximum = 1
                Me.ProgressBar2.Value = 1
                ' don't leave it all bunched up on the left
                Me.Update()
            End If
        End If
    End Sub


    Private Sub SaveCompleted()
        If Me.lblStatus.InvokeRequired Then
            Me.lblStatus.Invoke(New MethodInvoker(AddressOf SaveCompleted))
        Else
            ' Example: 1,000 bytes before and 400 after gives 40%. An empty folder (0 bytes
            ' before) reports 100 to avoid dividing by zero.
            Me.lblStatus.Text = String.Format("Done, Compressed {0} files, {1:N0}% of original", Me._nFilesCompleted, If(Me._totalBytesBeforeCompress = 0, 100.0, (100 * Me._totalBytesAfterCompress) / Me._totalBytesBeforeCompress))
            ResetState()
        End If
    End Sub


    Private Sub StepEntryProgress(ByVal e As SaveProgressEventArgs)
        If Me.ProgressBar2.InvokeRequired Then
            Dim d As New SaveEntryProgress(AddressOf StepEntryProgress)
            Me.ProgressBar2.Invoke(d, New Object() {e})
        Else
            If Not Me._saveCanceled Then
                ' A Maximum of 1 means a new entry has started. In that case the bar's range and
                ' the status text are set once per entry.
                If Me.ProgressBar2.Maximum = 1 Then
                    Dim totalKb As Long = e.TotalBytesToTransfer
                    Const flag As Long = &H7FFFFFFF
                    Me._progress2MaxFactor = 0
                    ' Example: 6,442,450,944 bytes is halved twice to 1,610,612,736, which fits,
                    ' so the factor is 2.
                    Do While totalKb > flag
                        totalKb /= 2
                        Me._progress2MaxFactor += 1
                    Loop
                    If CInt(totalKb) < 0 Then
                        totalKb *= -1
                    End If
                    Me.ProgressBar2.Maximum = CInt(totalKb)
                    lblStatus.Text = String.Format("{0} of {1} files...({2})", (Me._nFilesCompleted + 1), Me._entriesToZip, e.CurrentEntry.FileName)
                End If

                ' Shifting by the same factor keeps the transferred bytes on the bar's reduced
                ' scale.
                Dim xferKb As Integer = e.BytesTransferred >> Me._progress2MaxFactor
                ' The value is clamped so rounding in the halving can never push it past Maximum.
                Me.ProgressBar2.Value = If(xferKb >= Me.ProgressBar2.Maximum, Me.ProgressBar2.Maximum, xferKb)
                Me.Update()
            End If
        End If
    End Sub

    Private Sub SetProgressBars()
        If Me.ProgressBar1.InvokeRequired Then
            Me.ProgressBar1.Invoke(New MethodInvoker(AddressOf Me.SetProgressBars))
        Else
            Me.ProgressBar1.Value = 0
            Me.ProgressBar1.Maximum = Me._entriesToZip
            Me.ProgressBar1.Minimum = 0
            Me.ProgressBar1.Step = 1
            Me.ProgressBar2.Value = 0
            Me.ProgressBar2.Minimum = 0
            ' Maximum 1 is the marker that StepEntryProgress looks for on the first entry.
            Me.ProgressBar2.Maximum = 1
            Me.ProgressBar2.Step = 2
        End If
    End Sub


    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        If Me.lblStatus.InvokeRequired Then
            Me.lblStatus.Invoke(New ButtonClick(AddressOf btnCancel_Click), New Object() {sender, e})
        Else
            _saveCanceled = True
            lblStatus.Text = "Canceled..."
            ResetState()
        End If
    End Sub


    ''' <summary>
    ''' Runs on the UI thread from both the completion and the cancel paths. It re-enables Close and
    ''' restores the cursor.
    ''' </summary>
    Private Sub ResetState()
        Me.btnCancel.Enabled = False
        Me.btnClose.Enabled = True
        ProgressBar1.Value = 0
        ProgressBar2.Value = 0
        Me.Cursor = Cursors.Default
        If Not _workerThread.IsAlive Then
            _workerThread.Join()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Carries the folder and archive paths into the worker thread as a single Start argument.
    ''' </summary>
    Class WorkerOptions
        Public Folder As String
        Public ZipName As String
    End Class
End Class
