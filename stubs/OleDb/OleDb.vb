' Stand-in for the Access database engine (ACE OLE DB provider), which can't be had here.
' Only the members that the program calls. The SQL goes to an in-memory SQLite database
' (Mono.Data.Sqlite), built on Open from the script beside the database file: "calvolor.accdb"
' is read as "calvolor.sql". Without that script Open throws, as the engine does for a missing file.
Imports Mono.Data.Sqlite

Public Enum OleDbType
    [Integer]
    VarChar
End Enum

Public Class OleDbConnection
    Private cadena As String
    Friend sqlite As SqliteConnection

    Public Sub New(ByVal cadena As String)
        Me.cadena = cadena
    End Sub

    Public Sub Open()
        Dim ruta As String = cadena.Substring(cadena.IndexOf("Data Source=") + "Data Source=".Length).Split(";"c)(0)
        Dim script As String = IO.File.ReadAllText(IO.Path.ChangeExtension(ruta.Replace("\", "/"), ".sql"))
        sqlite = New SqliteConnection("Data Source=:memory:")
        sqlite.Open()
        Dim cmd As New SqliteCommand(script, sqlite)
        cmd.ExecuteNonQuery()
    End Sub
End Class

Public Class OleDbParameter
    Public Value As Object
End Class

Public Class OleDbParameterCollection
    Friend parametros As New Dictionary(Of String, OleDbParameter)

    Public Function Add(ByVal nombre As String, ByVal tipo As OleDbType) As OleDbParameter
        parametros(nombre) = New OleDbParameter
        Return parametros(nombre)
    End Function

    Default Public ReadOnly Property Item(ByVal nombre As String) As OleDbParameter
        Get
            Return parametros(nombre)
        End Get
    End Property
End Class

Public Class OleDbCommand
    Public Connection As OleDbConnection
    Public ReadOnly Parameters As New OleDbParameterCollection
    Friend sql As String

    Public Sub New(ByVal sql As String)
        Me.sql = sql
    End Sub
End Class

Public Class OleDbDataAdapter
    Private comando As OleDbCommand

    Public Sub New(ByVal comando As OleDbCommand)
        Me.comando = comando
    End Sub

    Public Function Fill(ByVal ds As DataSet) As Integer
        Dim cmd As New SqliteCommand(comando.sql, comando.Connection.sqlite)
        For Each par As KeyValuePair(Of String, OleDbParameter) In comando.Parameters.parametros
            cmd.Parameters.AddWithValue(par.Key, par.Value.Value)
        Next
        Return New SqliteDataAdapter(cmd).Fill(ds)
    End Function
End Class
