Imports System.Configuration
Imports System.Data
Imports Npgsql

Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' Runs the domain classes' SQL on the database that the connection string "EyeExam" names.
    ''' Values go in as positional parameters: the first value is $1, the next $2, and so on.
    ''' </summary>
    Friend Module DataAccess

        Friend Function GetTable(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            Dim table As New DataTable
            Using connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("EyeExam").ConnectionString)
                connection.Open()
                Using reader As NpgsqlDataReader = CreateCommand(connection, sql, values).ExecuteReader()
                    table.Load(reader)
                End Using
            End Using
            Return table
        End Function

        Friend Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Object
            Using connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("EyeExam").ConnectionString)
                connection.Open()
                Return CreateCommand(connection, sql, values).ExecuteScalar()
            End Using
        End Function

        ''' <summary>
        ''' An empty text and an unset date are stored as NULL.
        ''' </summary>
        Private Function CreateCommand(ByVal connection As NpgsqlConnection, ByVal sql As String, ByVal values() As Object) As NpgsqlCommand
            Dim command As New NpgsqlCommand(sql, connection)
            For Each value As Object In values
                If value Is Nothing OrElse (TypeOf value Is String AndAlso value = "") OrElse (TypeOf value Is Date AndAlso value = Date.MinValue) Then
                    value = DBNull.Value
                End If
                command.Parameters.Add(New NpgsqlParameter() With {.Value = value})
            Next
            Return command
        End Function
    End Module
End Namespace
