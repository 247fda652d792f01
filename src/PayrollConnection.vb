Imports System.Configuration
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>
''' The program's database. The SQL in the forms is written for SQL Server (databases BbPAGen and
''' BbAtten); a SQLite file stands in for both, created from schema.sql when it is missing. Every
''' statement passes through Translate on its way to SQLite.
''' </summary>
Public Class PayrollConnection

    Private ReadOnly _connectionString As String

    Public Sub New()
        Dim folder As String = Path.GetDirectoryName(GetType(PayrollConnection).Assembly.Location)
        Dim file As String = Path.Combine(folder, ConfigurationManager.AppSettings("DatabaseFile"))
        Dim isNew As Boolean = Not IO.File.Exists(file)
        _connectionString = "Data Source=" & file
        If isNew Then Execute(IO.File.ReadAllText(Path.Combine(folder, "schema.sql")))
    End Sub

    ''' <summary>The division whose employees the forms work on.</summary>
    Public Shared ReadOnly Property DivisionCode As String
        Get
            Return ConfigurationManager.AppSettings("DivisionCode")
        End Get
    End Property

    ''' <summary>Turns the SQL Server forms that the files use into SQLite's.</summary>
    Public Shared Function Translate(ByVal sql As String) As String
        sql = Regex.Replace(sql, "\b(BbPAGen|BbAtten)\.\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bisnull\(", "ifnull(", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bright\(([^,()]+),\s*(\d+)\)", "substr($1, -$2)", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "^\s*delete\s+(?!from\b)(\w+)\s+where\b", "delete from $1 where", RegexOptions.IgnoreCase)
    End Function

    Private Function Open(ByVal sql As String, ByVal values() As Object) As SqliteCommand
        Dim connection As New SqliteConnection(_connectionString)
        connection.Open()
        Dim command As New SqliteCommand(Translate(sql), connection)
        For Each value As Object In values
            Dim named = TryCast(value, IDataParameter)
            If named IsNot Nothing Then
                command.Parameters.Add(New SqliteParameter(named.ParameterName, named.Value))
            Else
                command.Parameters.Add(New SqliteParameter With {.Value = If(value, "")})
            End If
        Next
        Return command
    End Function

    ''' <summary>
    ''' Fills data with the rows of sql. Each value binds the next ? in order (Nothing as an empty
    ''' string, as it reads when joined into the SQL text); a parameter binds its @-name.
    ''' </summary>
    Public Sub Fill(ByVal data As DataSet, ByVal sql As String, ByVal ParamArray values() As Object)
        Using command As SqliteCommand = Open(sql, values), connection As SqliteConnection = command.Connection
            Call New SqliteDataAdapter(command).Fill(data)
        End Using
    End Sub

    Public Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using command As SqliteCommand = Open(sql, values), connection As SqliteConnection = command.Connection
            Return command.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using command As SqliteCommand = Open(sql, values), connection As SqliteConnection = command.Connection
            Return command.ExecuteScalar()
        End Using
    End Function

End Class
