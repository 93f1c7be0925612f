Imports System.Globalization
Imports Microsoft.Win32
Imports Xunit
Imports CleanersMate

''' <summary>
''' The evaluation dialog that the startup shows while no licence is valid: its answers, and the
''' trial that stays in force.
''' </summary>
Public Class EvaluationDialogTests
    Implements IDisposable

    Private Const EVALUATION_KEY As String = "Software\CleanersMate\Evaluation"
    Private Const KEY As String = "EvalPassword"
    Private ReadOnly _saved As Object

    Public Sub New()
        Using reg = Registry.CurrentUser.CreateSubKey(EVALUATION_KEY)
            _saved = reg.GetValue(KEY)
            reg.DeleteValue(KEY, False)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Using reg = Registry.CurrentUser.CreateSubKey(EVALUATION_KEY)
            If _saved Is Nothing Then reg.DeleteValue(KEY, False) Else reg.SetValue(KEY, _saved)
        End Using
    End Sub

    Private Shared Sub Set_First_Use(ByVal firstUse As Date)
        Using reg = Registry.CurrentUser.CreateSubKey(EVALUATION_KEY)
            reg.SetValue(KEY, firstUse.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture))
        End Using
    End Sub

    ''' <summary>Shows the dialog, notes whether Continue is offered, and clicks the button chosen.</summary>
    Private Shared Function Answer(ByVal dlg As EvaluationDialog, ByVal choose As Func(Of EvaluationDialog, Button), ByRef continueOffered As Boolean) As EvaluationDialogResult
        Dim offered As Boolean
        AddHandler dlg.Shown, Sub()
                                  offered = dlg.btnContinue.Enabled
                                  choose(dlg).PerformClick()
                              End Sub
        Dim result = dlg.ShowDialog()
        continueOffered = offered
        Return result
    End Function

    <Fact>
    Public Sub A_new_trial_offers_Continue_and_each_button_answers_its_choice()
        Dim offered As Boolean
        Assert.Equal(EvaluationDialogResult.Continue, Answer(New EvaluationDialog(KEY), Function(d) d.btnContinue, offered))
        Assert.True(offered)
        Assert.Equal(EvaluationDialogResult.InstallLicense, Answer(New EvaluationDialog(KEY), Function(d) d.btnInstallLicense, offered))
        Assert.Equal(EvaluationDialogResult.Exit, Answer(New EvaluationDialog(KEY), Function(d) d.btnExit, offered))
    End Sub

    <Fact>
    Public Sub Continue_is_no_longer_offered_once_the_trial_days_have_passed()
        Dim offered As Boolean
        Set_First_Use(Today.AddDays(-30))
        Assert.Equal(EvaluationDialogResult.Exit, Answer(New EvaluationDialog(KEY), Function(d) d.btnExit, offered))
        Assert.False(offered)

        ' A longer trial set by the licence is still running after the same days.
        Dim longer As New EvaluationDialog(KEY) With {.TrialDays = 90}
        Assert.Equal(EvaluationDialogResult.Continue, Answer(longer, Function(d) d.btnContinue, offered))
        Assert.True(offered)

        ' A clock put back before the first use does not reopen the trial.
        Set_First_Use(Today.AddDays(5))
        Answer(New EvaluationDialog(KEY), Function(d) d.btnExit, offered)
        Assert.False(offered)
    End Sub
End Class
