' Stand-in for the Jet OLE DB provider (System.Data.OleDb, Microsoft.Jet.OLEDB.4.0), which Mono
' does not have. It holds only the members the forms call and hands the work to SQLite through
' Mono.Data.Sqlite. The Data Source X:\dir\file.mdb is the SQLite file X/dir/file.mdb under the
' current folder. Compiled into the program only when not building on Windows.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnectionStringBuilder
        Inherits Common.DbConnectionStringBuilder

        Public Property Provider As String
            Get
                Return CStr(Me("Provider"))
            End Get
            Set(ByVal value As String)
                Me("Provider") = value
            End Set
        End Property

        Public Property DataSource As String
            Get
                Return CStr(Me("Data Source"))
            End Get
            Set(ByVal value As String)
                Me("Data Source") = value
            End Set
        End Property
    End Class

    Public Class OleDbConnection
        Private ReadOnly dataSource As String
        Friend Sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim builder As New OleDbConnectionStringBuilder
            builder.ConnectionString = connectionString
            dataSource = builder.DataSource
        End Sub

        ''' <summary>
        ''' Like Jet, a missing file is an error; SQLite would otherwise make a new empty one.
        ''' </summary>
        Public Sub Open()
            Dim parts As String() = dataSource.Split("\"c)
            parts(0) = parts(0).TrimEnd(":"c).ToUpperInvariant()
            Dim file As String = Path.Combine(Directory.GetCurrentDirectory(), String.Join("/", parts))
            If Not IO.File.Exists(file) Then
                Throw New FileNotFoundException("Could not find file '" & dataSource & "'.", file)
            End If
            Sqlite = New SqliteConnection("Data Source=" & file & ";Version=3")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub
    End Class

    ''' <summary>
    ''' Jet binds each ? by position and ignores the name given with the value, so the values are
    ''' kept in the order they are added and handed to SQLite as unnamed parameters.
    ''' </summary>
    Public Class OleDbParameterCollection
        Private ReadOnly values As New List(Of Object)

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            values.Add(value)
        End Sub

        Friend Sub CopyTo(ByVal command As SqliteCommand)
            For Each value As Object In values
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly commandText As String
        Private ReadOnly connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.commandText = commandText
            Me.connection = connection
        End Sub

        Friend Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(commandText, connection.Sqlite)
            Parameters.CopyTo(command)
            Return command
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Dim command As SqliteCommand = ToSqlite()
            Return New OleDbDataReader(command.ExecuteReader(), command)
        End Function

        Public Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function
    End Class

    Public Class OleDbDataReader
        Friend ReadOnly Reader As SqliteDataReader
        Private ReadOnly command As SqliteCommand

        Friend Sub New(ByVal reader As SqliteDataReader, ByVal command As SqliteCommand)
            Me.Reader = reader
            Me.command = command
        End Sub

        ''' <summary>
        ''' Releases the SQLite statement too: while a statement is left, SQLite keeps the file
        ''' open past the connection's Close.
        ''' </summary>
        Public Sub Close()
            Reader.Close()
            command.Dispose()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Using command As SqliteCommand = SelectCommand.ToSqlite(), adapter As New SqliteDataAdapter(command)
                Return adapter.Fill(dataSet, srcTable)
            End Using
        End Function

        ''' <summary>
        ''' Each Fill makes and releases its own SQLite command and adapter, so nothing is held here.
        ''' </summary>
        Public Sub Dispose()
        End Sub
    End Class
End Namespace
