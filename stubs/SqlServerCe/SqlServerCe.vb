' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which no registry serves here and which
' runs on Windows DLLs. It holds only the members that Form1 calls and hands the work to SQLite through
' Mono.Data.Sqlite. The database file is an SQLite file: SQLite here has no encryption, so the
' password in the connection string is not used.
Imports Mono.Data.Sqlite

Public Class SqlCeException
    Inherits System.Data.Common.DbException

    Public Sub New(ByVal message As String, ByVal inner As Exception)
        MyBase.New(message, inner)
    End Sub
End Class

Public Class SqlCeConnection
    Friend ReadOnly Inner As SqliteConnection
    Friend ReadOnly Readers As New List(Of SqlCeDataReader)

    ' Form1 builds "Data Source= <folder>\Ewallet.sdf;password=...", where under Mono the folder
    ' reads "file:/dir" (from the assembly's CodeBase). A missing file is an error, as with the real engine.
    ' As there, a reader left open (btnLogin_Click leaves one) must not lock out writers on other
    ' connections: SQLite's write-ahead log gives that.
    Public Sub New(ByVal connectionString As String)
        Dim file As String = ""
        For Each part As String In connectionString.Split(";"c)
            Dim pair() As String = part.Split(New Char() {"="c}, 2)
            If pair(0).Trim().ToLowerInvariant() = "data source" Then file = pair(1).Trim()
        Next
        If file.StartsWith("file:") Then file = file.Substring(5)
        Inner = New SqliteConnection("Data Source=" & file.Replace("\"c, "/"c) & ";FailIfMissing=True;Journal Mode=Wal")
    End Sub

    Public Sub Open()
        Try
            Inner.Open()
        Catch ex As SqliteException
            Throw New SqlCeException(ex.Message, ex)
        End Try
    End Sub

    ' As in ADO.NET, closing the connection closes its open readers (Form1 leaves some open).
    Public Sub Close()
        For Each reader As SqlCeDataReader In Readers
            reader.Close()
        Next
        Readers.Clear()
        Inner.Close()
    End Sub
End Class

Public Class SqlCeParameterCollection
    Private ReadOnly inner As SqliteParameterCollection

    Friend Sub New(ByVal inner As SqliteParameterCollection)
        Me.inner = inner
    End Sub

    Public Sub Clear()
        inner.Clear()
    End Sub

    Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
        inner.AddWithValue(parameterName, value)
    End Sub
End Class

Public Class SqlCeCommand
    Friend ReadOnly Inner As New SqliteCommand()
    Private _connection As SqlCeConnection

    Public Sub New()
        Parameters = New SqlCeParameterCollection(Inner.Parameters)
    End Sub

    Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
        Me.New()
        Me.CommandText = commandText
        Me.Connection = connection
    End Sub

    Public ReadOnly Property Parameters As SqlCeParameterCollection

    ' SQLite runs text commands alone.
    Public Property CommandType As CommandType = CommandType.Text

    Public Property CommandText As String
        Get
            Return Inner.CommandText
        End Get
        Set(ByVal value As String)
            Inner.CommandText = value
        End Set
    End Property

    Public Property Connection As SqlCeConnection
        Get
            Return _connection
        End Get
        Set(ByVal value As SqlCeConnection)
            _connection = value
            Inner.Connection = value.Inner
        End Set
    End Property

    Public Function ExecuteReader(Optional ByVal behavior As CommandBehavior = CommandBehavior.Default) As SqlCeDataReader
        Try
            Dim reader As New SqlCeDataReader(Inner.ExecuteReader(behavior))
            _connection.Readers.Add(reader)
            Return reader
        Catch ex As SqliteException
            Throw New SqlCeException(ex.Message, ex)
        End Try
    End Function

    Public Function ExecuteNonQuery() As Integer
        Try
            Return Inner.ExecuteNonQuery()
        Catch ex As SqliteException
            Throw New SqlCeException(ex.Message, ex)
        End Try
    End Function
End Class

Public Class SqlCeDataReader
    Private ReadOnly inner As SqliteDataReader

    Friend Sub New(ByVal inner As SqliteDataReader)
        Me.inner = inner
    End Sub

    Public Function Read() As Boolean
        Return inner.Read()
    End Function

    Public Sub Close()
        inner.Close()
    End Sub

    Default Public ReadOnly Property Item(ByVal index As Integer) As Object
        Get
            Return inner(index)
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal name As String) As Object
        Get
            Return inner(name)
        End Get
    End Property
End Class

Public Class SqlCeDataAdapter
    Private ReadOnly command As SqlCeCommand

    Public Sub New(ByVal selectCommand As SqlCeCommand)
        command = selectCommand
    End Sub

    ' Like every ADO.NET adapter, it opens a closed connection itself and closes it again.
    Public Function Fill(ByVal table As DataTable) As Integer
        Try
            Return New SqliteDataAdapter(command.Inner).Fill(table)
        Catch ex As SqliteException
            Throw New SqlCeException(ex.Message, ex)
        End Try
    End Function
End Class
