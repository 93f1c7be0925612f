''' <summary>
''' Shows a form as the program does (modal, over an owner window) and takes the steps of a test
''' once it is shown; a step that fails closes the form and fails the test.
''' </summary>
Public Module FormSteps

    Public Function ShowWith(ByVal form As Form, ByVal steps As Action) As DialogResult
        Dim failure As Exception = Nothing
        ' The steps are taken once the form waits for the user, as clicks come.
        AddHandler form.Shown, Sub() form.BeginInvoke(New MethodInvoker(Sub()
                                                                            Try
                                                                                steps()
                                                                            Catch ex As Exception
                                                                                failure = ex
                                                                                form.Close()
                                                                            End Try
                                                                        End Sub))
        Using owner As New Form
            owner.Show()
            Dim result As DialogResult = form.ShowDialog(owner)
            If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
            Return result
        End Using
    End Function

    ''' <summary>Brings a tab page to the front, as a click on its tab does.</summary>
    Public Sub ShowPage(ByVal page As TabPage)
        CType(page.Parent, TabControl).SelectedTab = page
        Application.DoEvents()
    End Sub
End Module
