' Stand-in for System.Data.OleDb and the Jet provider, which Mono does not have (its OleDb
' classes throw NotImplementedException and Jet is a Windows DLL). Only the members the program
' calls are here; each hands the work on to Mono.Data.Sqlite over the SQLite file named by the
' Data Source of the Jet connection string.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As New SqliteConnection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' The Data Source of the Jet string, with |DataDirectory| resolved as .NET
        ''' does and backslashes turned into this system's separator, becomes the SQLite file.
        ''' </summary>
        Public WriteOnly Property ConnectionString() As String
            Set(ByVal value As String)
                Dim Jet As New Common.DbConnectionStringBuilder() With {.ConnectionString = value}
                Dim Origine As String = CStr(Jet("Data Source")).Trim()
                Dim Cartella As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
                If Cartella = "" Then Cartella = AppDomain.CurrentDomain.BaseDirectory
                Origine = Origine.Replace("|DataDirectory|", Cartella)
                ' Like Jet, opening a file that does not exist fails instead of creating it.
                Dim Lite As New SqliteConnectionStringBuilder() With {
                    .DataSource = IO.Path.GetFullPath(Origine.Replace("\"c, IO.Path.DirectorySeparatorChar)),
                    .FailIfMissing = True}
                Sqlite.ConnectionString = Lite.ConnectionString
            End Set
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As SqliteCommand

        Friend Sub New(ByVal comando As SqliteCommand)
            Sqlite = comando
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Sqlite = New SqliteCommand(cmdText, connection.Sqlite)
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Sqlite.ExecuteReader())
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly Sqlite As SqliteDataReader

        Friend Sub New(ByVal lettore As SqliteDataReader)
            Sqlite = lettore
        End Sub

        Public Function GetSchemaTable() As DataTable
            Return Sqlite.GetSchemaTable()
        End Function

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Sqlite As SqliteDataAdapter

        Public Sub New()
            Sqlite = New SqliteDataAdapter()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Sqlite = New SqliteDataAdapter(selectCommandText, selectConnection.Sqlite)
        End Sub

        Public WriteOnly Property MissingSchemaAction() As MissingSchemaAction
            Set(ByVal value As MissingSchemaAction)
                Sqlite.MissingSchemaAction = value
            End Set
        End Property

        Public WriteOnly Property InsertCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                Sqlite.InsertCommand = value.Sqlite
            End Set
        End Property

        Public WriteOnly Property UpdateCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                Sqlite.UpdateCommand = value.Sqlite
            End Set
        End Property

        Public WriteOnly Property DeleteCommand() As OleDbCommand
            Set(ByVal value As OleDbCommand)
                Sqlite.DeleteCommand = value.Sqlite
            End Set
        End Property

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Sqlite.Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Sqlite.Update(dataSet, srcTable)
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly Sqlite As SqliteCommandBuilder

        ''' <summary>
        ''' Jet keeps a Single in four bytes, SQLite every real in eight, so comparing all the
        ''' original values would miss rows with a decimal; the rows are found by their key.
        ''' </summary>
        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Sqlite = New SqliteCommandBuilder(adapter.Sqlite) With {.ConflictOption = ConflictOption.OverwriteChanges}
        End Sub

        Public Function GetInsertCommand() As OleDbCommand
            Return New OleDbCommand(Sqlite.GetInsertCommand())
        End Function

        Public Function GetUpdateCommand() As OleDbCommand
            Return New OleDbCommand(Sqlite.GetUpdateCommand())
        End Function

        Public Function GetDeleteCommand() As OleDbCommand
            Return New OleDbCommand(Sqlite.GetDeleteCommand())
        End Function
    End Class

End Namespace
