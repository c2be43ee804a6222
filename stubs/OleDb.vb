' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement.
' It keeps the program's Access database code as it is and hands the work to SQLite through
' Mono.Data.Sqlite: the database file named by the connection string is an SQLite file, made
' from schema.sql beside it when it is missing. Only the members that the program calls are here.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Inner As SqliteConnection
        Private ReadOnly path As String

        Public Sub New(ByVal connectionString As String)
            path = Regex.Match(connectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Replace("\"c, IO.Path.DirectorySeparatorChar)
            ' WAL lets one connection write while another's reader is still open, as Jet does.
            Inner = New SqliteConnection("Data Source=" & path & ";Journal Mode=WAL;Default Timeout=30")
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Dim fresh As Boolean = Not IO.File.Exists(path)
            Try
                Inner.Open()
                If fresh Then
                    Using create As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetDirectoryName(path), "schema.sql")), Inner)
                        create.ExecuteNonQuery()
                    End Using
                End If
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly inner As SqliteCommand
        Public ReadOnly Parameters As New OleDbParameterCollection

        Public Sub New()
            inner = New SqliteCommand()
        End Sub

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            inner = New SqliteCommand(JetToSqlite(sql), connection.Inner)
        End Sub

        ''' <summary>
        ''' Jet's #date# literals become the text that a Date parameter is stored as.
        ''' </summary>
        Friend Shared Function JetToSqlite(ByVal sql As String) As String
            Return Regex.Replace(sql, "#([^#]+)#", Function(m) "'" & DateText(DateTime.Parse(m.Groups(1).Value, CultureInfo.InvariantCulture)) & "'")
        End Function

        Friend Shared Function DateText(ByVal value As Date) As String
            Return value.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        Private Sub Bind()
            ' ? markers take the values in the order they were added; their names play no part.
            inner.Parameters.Clear()
            For Each value As Object In Parameters.Values
                inner.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Bind()
            Try
                Return New OleDbDataReader(inner.ExecuteReader())
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function

        Public Function ExecuteNonQuery() As Integer
            Bind()
            Try
                Return inner.ExecuteNonQuery()
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            If TypeOf value Is Date Then value = OleDbCommand.DateText(CDate(value))
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly inner As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            inner = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return inner.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return inner(name)
            End Get
        End Property

        Public Function Read() As Boolean
            Return inner.Read()
        End Function

        Public Sub Close()
            inner.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly inner As SqliteDataAdapter

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            inner = New SqliteDataAdapter(OleDbCommand.JetToSqlite(sql), connection.Inner)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Try
                Return inner.Fill(dataSet, srcTable)
            Catch ex As SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function
    End Class

    Public Class OleDbException
        Inherits Data.Common.DbException

        Public Sub New(ByVal cause As SqliteException)
            MyBase.New(cause.Message, cause)
        End Sub
    End Class
End Namespace
