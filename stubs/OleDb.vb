' Stand-in for the Jet OLE DB provider of System.Data.OleDb, which Mono does not implement: only
' the members that eText and the table adapters call. The database lives in a SQLite file at the
' connection string's Data Source, and Mono.Data.Sqlite does the work. When the file does not
' exist yet, Open creates it from eresume.sql beside the program. The Jet password is not used.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Connection As New SqliteConnection()
        Private jetConnectionString As String
        Private databasePath As String

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' The Jet connection string; its Data Source names the database file, where
        ''' |DataDirectory| stands for the AppDomain's "DataDirectory", else the program's folder.
        ''' </summary>
        Public Property ConnectionString As String
            Get
                Return jetConnectionString
            End Get
            Set(value As String)
                jetConnectionString = value
                Dim builder As New Common.DbConnectionStringBuilder()
                builder.ConnectionString = value
                Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dataDirectory) Then
                    dataDirectory = AppDomain.CurrentDomain.BaseDirectory
                End If
                databasePath = CStr(builder("Data Source")).Replace("|DataDirectory|", dataDirectory).Replace("\"c, Path.DirectorySeparatorChar)
                Connection.ConnectionString = "Data Source=" & databasePath
            End Set
        End Property

        Public Sub Open()
            Dim isNew As Boolean = Not File.Exists(databasePath)
            Connection.Open()
            If isNew Then
                Using command As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "eresume.sql")), Connection)
                    command.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Connection.Dispose()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Adapter As SqliteDataAdapter

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Adapter = New SqliteDataAdapter(selectCommandText, selectConnection.Connection)
        End Sub

        Public ReadOnly Property SelectCommand As SqliteCommand
            Get
                Return Adapter.SelectCommand
            End Get
        End Property

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return Adapter.Fill(dataSet, srcTable)
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            Return Adapter.Fill(dataTable)
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Return Adapter.Update(dataTable)
        End Function
    End Class

    ''' <summary>
    ''' Gives the adapter the insert, update and delete commands for its select's table.
    ''' </summary>
    Public Class OleDbCommandBuilder
        Private ReadOnly builder As SqliteCommandBuilder

        Public Sub New(adapter As OleDbDataAdapter)
            builder = New SqliteCommandBuilder(adapter.Adapter)
        End Sub
    End Class
End Namespace
