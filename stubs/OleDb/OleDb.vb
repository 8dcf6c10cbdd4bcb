' Stand-in for the System.Data.OleDb members that the given SQL calls. Mono does not implement
' OleDb and no SQL Server is had here, so each call hands on to System.Data.SQLite: the
' "Provider=...;" part of the connection string is dropped and the rest opened as a SQLite
' connection. OleDb binds "?" placeholders by position, so parameters are added unnamed. A reader
' holds its rows read in full, so that SQLite's read lock is let go and a write over another
' connection goes through while the page's reader is open, as it does with SQL Server.
Imports System.Data.SQLite

Namespace System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Connection As SQLiteConnection

        Public Sub New(connectionString As String)
            Connection = New SQLiteConnection(Text.RegularExpressions.Regex.Replace(connectionString, "^\s*Provider=[^;]*;", "", Text.RegularExpressions.RegexOptions.IgnoreCase))
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Connection.Dispose()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Command As SQLiteCommand

        Friend Sub New(command As SQLiteCommand)
            Me.Command = command
        End Sub

        Public Function AddWithValue(parameterName As String, value As Object) As SQLiteParameter
            Dim Parameter As New SQLiteParameter() With {.Value = If(value, DBNull.Value)}
            Command.Parameters.Add(Parameter)
            Return Parameter
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Private ReadOnly Command As SQLiteCommand
        Public ReadOnly Parameters As OleDbParameterCollection

        Public Sub New(cmdText As String, connection As OleDbConnection)
            Command = New SQLiteCommand(cmdText, connection.Connection)
            Parameters = New OleDbParameterCollection(Command)
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Dim Rows As New DataTable()
            Using Reader = Command.ExecuteReader()
                Rows.Load(Reader)
            End Using
            Return New OleDbDataReader(Rows.CreateDataReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Command.ExecuteNonQuery()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Command.Dispose()
        End Sub
    End Class

    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly Reader As DataTableReader

        Friend Sub New(reader As DataTableReader)
            Me.Reader = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return Reader.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return Reader(name)
            End Get
        End Property

        Public Function Read() As Boolean
            Return Reader.Read()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Reader.Dispose()
        End Sub
    End Class

End Namespace
