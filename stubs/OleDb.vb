' Stand-in for Jet OLE DB (System.Data.OleDb), which Mono does not implement.
' Only the members that AgendaSecreta calls; the work is handed to SQLite through Mono.Data.Sqlite,
' and AS.mdb is an SQLite file made from AS.sql. Being compiled into the program, these types are
' preferred over System.Data.dll's, so no caller changes.
Imports System.Collections.Generic
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        VarWChar
        [Date]
    End Enum

    Public Class OleDbConnection

        Private sqlite As SqliteConnection

        Public Property ConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ' The Data Source of the Jet string, relative to the current directory as Jet opens it.
        Public Sub Open()
            Dim fuente As Match = Regex.Match(ConnectionString, "Data Source\s*=\s*([^;]+)", RegexOptions.IgnoreCase)
            sqlite = New SqliteConnection("Data Source=" & IO.Path.GetFullPath(fuente.Groups(1).Value.Trim()) & ";FailIfMissing=True")
            sqlite.Open()
            Using pragma As New SqliteCommand("PRAGMA foreign_keys = ON", sqlite)
                pragma.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            If sqlite IsNot Nothing Then sqlite.Close()
            sqlite = Nothing
        End Sub

        Friend ReadOnly Property Abierta As Boolean
            Get
                Return sqlite IsNot Nothing
            End Get
        End Property

        Friend Function Comando(ByVal sql As String, ByVal parametros As OleDbParameterCollection) As SqliteCommand
            ' Jet's own forms: "DELETE * FROM" and "UPDATE (Tabla) SET".
            sql = Regex.Replace(sql, "^\s*DELETE\s+\*\s+FROM", "DELETE FROM", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "^\s*UPDATE\s*\(\s*([^)\s]+)\s*\)", "UPDATE $1", RegexOptions.IgnoreCase)
            Dim cmd As New SqliteCommand(sql, sqlite)
            ' "?" binds by position, whatever name the parameter carries.
            For Each p As OleDbParameter In parametros
                Dim valor As Object = p.Value
                If TypeOf valor Is DateTime Then valor = CStr(valor)
                cmd.Parameters.Add(New SqliteParameter With {.Value = If(valor, DBNull.Value)})
            Next
            Return cmd
        End Function
    End Class

    Public Class OleDbParameter
        Public Property Value As Object

        ' The name is not used: "?" binds by position.
        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Value = value
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Overloads Function Add(ByVal parameter As OleDbParameter) As OleDbParameter
            MyBase.Add(parameter)
            Return parameter
        End Function

        Public Overloads Function Add(ByVal name As String, ByVal type As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(name, Nothing))
        End Function

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(name, value))
        End Function
    End Class

    Public Class OleDbCommand

        Friend ReadOnly CommandText As String
        Friend ReadOnly Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            CommandText = sql
            Me.Connection = connection
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Connection.Comando(CommandText, Parameters).ExecuteReader())
        End Function
    End Class

    Public Class OleDbDataReader

        Private ReadOnly lector As SqliteDataReader

        Friend Sub New(ByVal lector As SqliteDataReader)
            Me.lector = lector
        End Sub

        Public Function Read() As Boolean
            Return lector.Read()
        End Function

        ' Jet finds a column whatever the case of its name.
        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                For i As Integer = 0 To lector.FieldCount - 1
                    If String.Equals(lector.GetName(i), name, StringComparison.OrdinalIgnoreCase) Then Return lector.GetValue(i)
                Next
                Throw New IndexOutOfRangeException(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return lector.GetValue(ordinal)
            End Get
        End Property

        Public Sub Close()
            lector.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter

        Public Property SelectCommand As OleDbCommand

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            SelectCommand = New OleDbCommand(sql, connection)
        End Sub

        ' Opens a closed connection for the call and closes it again, as ADO.NET does. An INSERT or
        ' UPDATE runs here too; a constraint violation throws.
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim conexion As OleDbConnection = SelectCommand.Connection
            Dim abria As Boolean = Not conexion.Abierta
            If abria Then conexion.Open()
            Try
                Using cmd As SqliteCommand = conexion.Comando(SelectCommand.CommandText, SelectCommand.Parameters)
                    Return New SqliteDataAdapter(cmd).Fill(dataSet, srcTable)
                End Using
            Finally
                If abria Then conexion.Close()
            End Try
        End Function
    End Class

End Namespace
