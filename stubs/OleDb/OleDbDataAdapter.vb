' Stand-in for System.Data.OleDb.OleDbDataAdapter (Mono has no OleDb): Fill and Update are
' ADO.NET's own (DbDataAdapter), run through the OleDbCommands of this stand-in, so the Select,
' Insert, Update and Delete commands of a TableAdapter take their source-column parameters from the
' rows as with OleDb. RowUpdated lets a TableAdapter read SELECT @@IDENTITY after an insert.

Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Delegate Sub OleDbRowUpdatedEventHandler(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs)

    Public NotInheritable Class OleDbRowUpdatedEventArgs
        Inherits RowUpdatedEventArgs

        Public Sub New(ByVal dataRow As DataRow, ByVal command As IDbCommand, ByVal statementType As StatementType, ByVal tableMapping As DataTableMapping)
            MyBase.New(dataRow, command, statementType, tableMapping)
        End Sub

        Public Shadows ReadOnly Property Command() As OleDbCommand
            Get
                Return DirectCast(MyBase.Command, OleDbCommand)
            End Get
        End Property
    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter
        Implements IDbDataAdapter

        Private _select As OleDbCommand
        Private _insert As OleDbCommand
        Private _update As OleDbCommand
        Private _delete As OleDbCommand

        ''' <summary>
        ''' RowUpdated is the only event offered; OleDb's RowUpdating event and its Fill overloads
        ''' that take an ADO Recordset do not exist here.
        ''' </summary>
        Public Event RowUpdated As OleDbRowUpdatedEventHandler

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            _select = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText, selectConnection))
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Me.New(New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString)))
        End Sub

        Public Shadows Property SelectCommand() As OleDbCommand
            Get
                Return _select
            End Get
            Set(ByVal value As OleDbCommand)
                _select = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As OleDbCommand
            Get
                Return _insert
            End Get
            Set(ByVal value As OleDbCommand)
                _insert = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As OleDbCommand
            Get
                Return _update
            End Get
            Set(ByVal value As OleDbCommand)
                _update = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As OleDbCommand
            Get
                Return _delete
            End Get
            Set(ByVal value As OleDbCommand)
                _delete = value
            End Set
        End Property

        Private Property IDbSelectCommand() As IDbCommand Implements IDbDataAdapter.SelectCommand
            Get
                Return _select
            End Get
            Set(ByVal value As IDbCommand)
                _select = DirectCast(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbInsertCommand() As IDbCommand Implements IDbDataAdapter.InsertCommand
            Get
                Return _insert
            End Get
            Set(ByVal value As IDbCommand)
                _insert = DirectCast(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbUpdateCommand() As IDbCommand Implements IDbDataAdapter.UpdateCommand
            Get
                Return _update
            End Get
            Set(ByVal value As IDbCommand)
                _update = DirectCast(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbDeleteCommand() As IDbCommand Implements IDbDataAdapter.DeleteCommand
            Get
                Return _delete
            End Get
            Set(ByVal value As IDbCommand)
                _delete = DirectCast(value, OleDbCommand)
            End Set
        End Property

        Protected Overrides Function CreateRowUpdatedEvent(ByVal dataRow As DataRow, ByVal command As IDbCommand, ByVal statementType As StatementType, ByVal tableMapping As DataTableMapping) As RowUpdatedEventArgs
            Return New OleDbRowUpdatedEventArgs(dataRow, command, statementType, tableMapping)
        End Function

        Protected Overrides Sub OnRowUpdated(ByVal value As RowUpdatedEventArgs)
            RaiseEvent RowUpdated(Me, DirectCast(value, OleDbRowUpdatedEventArgs))
        End Sub

    End Class

End Namespace
