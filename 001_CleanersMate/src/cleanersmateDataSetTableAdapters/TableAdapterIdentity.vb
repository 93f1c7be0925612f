Option Strict Off
Option Explicit On

Namespace cleanersmateDataSetTableAdapters

    '''<summary>
    '''For the adapters whose callers hand a new row's ID on after saving it: the row inserted takes
    '''the ID the database gave it, in place of the one its DataTable guessed.
    '''</summary>
    Friend Module TableAdapterIdentity

        Friend Sub Read_Identity(ByVal e As Global.System.Data.OleDb.OleDbRowUpdatedEventArgs, ByVal idColumn As String)
            If e.Status = Global.System.Data.UpdateStatus.Continue AndAlso e.StatementType = Global.System.Data.StatementType.Insert Then
                Dim identity As New Global.System.Data.OleDb.OleDbCommand("SELECT @@IDENTITY", e.Command.Connection)
                e.Row(idColumn) = identity.ExecuteScalar
            End If
        End Sub

    End Module

End Namespace
