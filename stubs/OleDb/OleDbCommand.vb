' Stand-in for the Windows-only OLE DB provider: the command hands its text to SQLite. As in OLE DB,
' parameters bind by position: each ? and each @name placeholder takes the next parameter.
Imports System.Text

Namespace System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private _commandText As String = String.Empty
        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            _commandText = commandText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = If(value, String.Empty)
            End Set
        End Property

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' CommandTimeout starts at 0 and is never passed to SQLite, unlike OleDbCommand, whose
        ''' default is 30 seconds.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
        ''' <summary>
        ''' CommandType is only stored: the text always runs as SQL, where OleDbCommand treats
        ''' StoredProcedure and TableDirect differently.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction As DbTransaction

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = CreateSqliteCommand()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Return New OleDbDataReader(CreateSqliteCommand().ExecuteReader(behavior))
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = CreateSqliteCommand()
                Return command.ExecuteScalar()
            End Using
        End Function

        ''' <summary>
        ''' Prepare and Cancel do nothing here, where OleDbCommand prepares the statement on the
        ''' provider or tries to cancel it.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>
        ''' Writes each placeholder outside quotes as @p0, @p1, ... and binds the parameter at that
        ''' position to it, whatever the parameter's own name.
        ''' </summary>
        Private Function CreateSqliteCommand() As SqliteCommand
            If _connection Is Nothing OrElse _connection.Sqlite Is Nothing Then
                Throw New InvalidOperationException("The command needs an open connection.")
            End If
            Dim text As New StringBuilder
            Dim quote As Char = Nothing
            Dim position As Integer = 0
            Dim i As Integer = 0
            While i < _commandText.Length
                Dim c As Char = _commandText(i)
                If quote <> Nothing Then
                    If c = quote Then quote = Nothing
                    text.Append(c)
                ElseIf c = "'"c OrElse c = """"c OrElse c = "`"c Then
                    quote = c
                    text.Append(c)
                ElseIf c = "?"c OrElse c = "@"c Then
                    If c = "@"c Then
                        While i + 1 < _commandText.Length AndAlso (Char.IsLetterOrDigit(_commandText(i + 1)) OrElse _commandText(i + 1) = "_"c)
                            i += 1
                        End While
                    End If
                    text.Append("@p").Append(position)
                    position += 1
                Else
                    text.Append(c)
                End If
                i += 1
            End While
            ' Too few parameters throws InvalidOperationException here; OLE DB reports this
            ' message as an OleDbException.
            If position > _parameters.Count Then
                Throw New InvalidOperationException("No value given for one or more required parameters.")
            End If
            Dim command As SqliteCommand = _connection.Sqlite.CreateCommand()
            command.CommandText = text.ToString()
            For index As Integer = 0 To position - 1
                command.Parameters.AddWithValue("@p" & index, If(_parameters(index).Value, DBNull.Value))
            Next
            Return command
        End Function

    End Class

End Namespace
