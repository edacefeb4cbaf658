' Stands in for System.Data.OleDb.OleDbDataAdapter (Jet OLE DB provider): the framework's
' DbDataAdapter does Fill and Update through the OleDbCommand stand-in.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter
        Implements IDbDataAdapter

        Private _select As OleDbCommand
        Private _insert As OleDbCommand
        Private _update As OleDbCommand
        Private _delete As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            _select = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            _select = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            _select = New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return _select
            End Get
            Set(ByVal value As OleDbCommand)
                _select = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return _insert
            End Get
            Set(ByVal value As OleDbCommand)
                _insert = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return _update
            End Get
            Set(ByVal value As OleDbCommand)
                _update = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return _delete
            End Get
            Set(ByVal value As OleDbCommand)
                _delete = value
            End Set
        End Property

        Private Property IDbSelectCommand As IDbCommand Implements IDbDataAdapter.SelectCommand
            Get
                Return _select
            End Get
            Set(ByVal value As IDbCommand)
                _select = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbInsertCommand As IDbCommand Implements IDbDataAdapter.InsertCommand
            Get
                Return _insert
            End Get
            Set(ByVal value As IDbCommand)
                _insert = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbUpdateCommand As IDbCommand Implements IDbDataAdapter.UpdateCommand
            Get
                Return _update
            End Get
            Set(ByVal value As IDbCommand)
                _update = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property IDbDeleteCommand As IDbCommand Implements IDbDataAdapter.DeleteCommand
            Get
                Return _delete
            End Get
            Set(ByVal value As IDbCommand)
                _delete = CType(value, OleDbCommand)
            End Set
        End Property

    End Class

End Namespace
