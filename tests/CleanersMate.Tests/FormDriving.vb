''' <summary>
''' Drives the program's modal forms as a user does: while an action runs (a button that opens a
''' dialog), each form of a type that becomes visible is handed once to a routine that fills it in
''' and closes it.
''' </summary>
Public Module FormDriving

    ''' <summary>Runs action, handing each visible form of type T to handle once; gives how many were handled.</summary>
    Public Function Handling(Of T As Form)(ByVal action As Action, ByVal handle As Action(Of T)) As Integer
        Dim handled As New List(Of Form)
        Dim failure As Exception = Nothing
        Dim onIdle As EventHandler =
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If TypeOf f Is T AndAlso f.Visible AndAlso Not handled.Contains(f) Then
                        handled.Add(f)
                        ' A failure inside a modal form closes it, and is raised once the action is over.
                        Try
                            handle(DirectCast(f, T))
                        Catch ex As Exception
                            failure = If(failure, ex)
                            f.DialogResult = DialogResult.Abort
                            f.Close()
                        End Try
                        Exit For
                    End If
                Next
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            action()
        Finally
            RemoveHandler Application.Idle, onIdle
        End Try
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Return handled.Count
    End Function

    ''' <summary>Shows form modally over a new owner of the given name, handing it to handle once it is up.</summary>
    Public Function Shown(Of T As Form)(ByVal form As T, ByVal ownerName As String, ByVal handle As Action(Of T)) As DialogResult
        Dim result As DialogResult
        Using owner As New Form With {.Name = ownerName}, shownForm As T = form
            owner.Show()
            Xunit.Assert.Equal(1, Handling(Of T)(Sub() result = form.ShowDialog(owner), handle))
        End Using
        Return result
    End Function

    ''' <summary>Clicks a tool strip item as the mouse does: its strip's ItemClicked, then its own Click if it is still enabled (Mono's).</summary>
    Public Sub Click(ByVal item As ToolStripItem)
        GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item.Owner, {New ToolStripItemClickedEventArgs(item)})
        If item.Enabled Then item.PerformClick()
    End Sub

    ''' <summary>Picks an item as the user does, from the combo that has the focus, which is what SelectionChangeCommitted reports.</summary>
    Public Sub Commit(ByVal combo As ComboBox, ByVal index As Integer)
        combo.Select()
        combo.SelectedIndex = index
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(combo, {EventArgs.Empty})
    End Sub

    ''' <summary>Picks a date from a picker's calendar as the user does on Mono: in the picker that has the focus, with no CloseUp.</summary>
    Public Sub Pick(ByVal picker As DateTimePicker, ByVal value As Date)
        picker.Select()
        picker.Value = value
    End Sub

    ''' <summary>The rows a query finds in the test database, as the database holds them.</summary>
    Public Function Rows(ByVal data As TestData, ByVal sql As String) As DataRowCollection
        Dim result As New DataTable
        Using adapter As New Mono.Data.Sqlite.SqliteDataAdapter(sql, "Data Source=" & data.DatabaseFile)
            adapter.Fill(result)
        End Using
        Return result.Rows
    End Function

End Module
