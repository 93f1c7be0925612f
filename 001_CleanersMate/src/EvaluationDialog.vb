Imports System.Globalization

''' <summary>
''' Offers the evaluation while no valid licence is installed ("EvalPassword"), and the trial of a
''' time-limited licence ("Lic30", "LicFR30"). Each key counts the days since its first use, kept in
''' the user's registry; once TrialDays have passed Continue is no longer offered, and a date before
''' the first use counts as passed too.
''' </summary>
Friend Class EvaluationDialog
    Private Const EVALUATION_KEY As String = "Software\CleanersMate\Evaluation"
    Private Const DATE_FORMAT As String = "yyyy-MM-dd"

    Private _key As String
    Private _trialDays As Integer = 30
    Private _result As EvaluationDialogResult = EvaluationDialogResult.Exit

    Public Sub New(ByVal key As String)
        InitializeComponent()
        _key = key
    End Sub

    Public Property TrialDays() As Integer
        Get
            Return _trialDays
        End Get
        Set(ByVal value As Integer)
            _trialDays = value
        End Set
    End Property

    ''' <summary>
    ''' Shows the dialog and answers with the user's choice; closing it any other way is Exit.
    ''' </summary>
    Public Overloads Function ShowDialog() As EvaluationDialogResult
        _result = EvaluationDialogResult.Exit
        MyBase.ShowDialog()
        Return _result
    End Function

    Private Sub EvaluationDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim daysLeft As Integer = _trialDays - Get_Days_Used()
        If daysLeft > 0 And daysLeft <= _trialDays Then
            lblMessage.Text = String.Format("You have {0} day(s) of your {1} day evaluation left." & vbCrLf & _
                                            "Continue the evaluation, or install your license.", daysLeft, _trialDays)
            btnContinue.Enabled = True
        Else
            lblMessage.Text = "Your evaluation period has ended." & vbCrLf & _
                              "Please install a license to continue using CleanersMate."
            btnContinue.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Days since this key's first use, which is recorded the first time it is asked for. A record
    ''' that can't be read counts as a trial long over.
    ''' </summary>
    Private Function Get_Days_Used() As Integer
        Dim regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(EVALUATION_KEY)
        Try
            Dim firstUse As Object = regKey.GetValue(_key)
            Dim firstDate As Date
            If firstUse Is Nothing Then
                firstDate = Today
                regKey.SetValue(_key, firstDate.ToString(DATE_FORMAT, CultureInfo.InvariantCulture))
            ElseIf Not Date.TryParseExact(CStr(firstUse), DATE_FORMAT, CultureInfo.InvariantCulture, DateTimeStyles.None, firstDate) Then
                Return Integer.MaxValue
            End If
            Return (Today - firstDate).Days
        Finally
            regKey.Close()
        End Try
    End Function

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        _result = EvaluationDialogResult.Continue
        Me.Close()
    End Sub

    Private Sub btnInstallLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstallLicense.Click
        _result = EvaluationDialogResult.InstallLicense
        Me.Close()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        _result = EvaluationDialogResult.Exit
        Me.Close()
    End Sub
End Class
