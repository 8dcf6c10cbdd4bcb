Imports System.Data
Imports System.Data.SQLite

Namespace Passwordstate

    ''' <summary>
    ''' The business layer's access to the site's SQLite database (connection string
    ''' "PasswordstateConnectionString"). Values are bound to the "?" placeholders in order.
    ''' </summary>
    Public Class Database

        Public Shared Function OpenConnection() As SQLiteConnection
            Dim conn As New SQLiteConnection(ConfigurationManager.ConnectionStrings("PasswordstateConnectionString").ConnectionString)
            conn.Open()
            Return conn
        End Function

        Private Shared Function NewCommand(conn As SQLiteConnection, sql As String, values As Object()) As SQLiteCommand
            Dim cmd As New SQLiteCommand(sql, conn)
            For Each value As Object In values
                cmd.Parameters.Add(New SQLiteParameter() With {.Value = If(value, DBNull.Value)})
            Next
            Return cmd
        End Function

        Public Shared Function Query(sql As String, ParamArray values As Object()) As DataTable
            Dim dt As New DataTable
            Using conn As SQLiteConnection = OpenConnection(), cmd As SQLiteCommand = NewCommand(conn, sql, values), reader As SQLiteDataReader = cmd.ExecuteReader()
                dt.Load(reader)
            End Using
            Return dt
        End Function

        Public Shared Function Execute(sql As String, ParamArray values As Object()) As Integer
            Using conn As SQLiteConnection = OpenConnection(), cmd As SQLiteCommand = NewCommand(conn, sql, values)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Shared Function Scalar(sql As String, ParamArray values As Object()) As Object
            Using conn As SQLiteConnection = OpenConnection(), cmd As SQLiteCommand = NewCommand(conn, sql, values)
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ''' <summary>Creates the database file and its tables (CREATE TABLE IF NOT EXISTS) from the schema file.</summary>
        Public Shared Sub ApplySchema(schemaFile As String)
            Using conn As SQLiteConnection = OpenConnection(), cmd As New SQLiteCommand(IO.File.ReadAllText(schemaFile), conn)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

    End Class

End Namespace
