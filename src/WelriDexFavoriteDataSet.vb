Imports Mono.Data.Sqlite

''' <summary>
''' The program's data: the start page, the favourites and the home page, each row an
''' auto-numbered ID, a text column named after its table (Title for Favorite) and a Url.
''' </summary>
Public Class WelriDexFavoriteDataSet
    Inherits System.Data.DataSet

    Public ReadOnly Property StartPage As DataTable
    Public ReadOnly Property Favorite As DataTable
    Public ReadOnly Property HomePage As DataTable

    Public Sub New()
        StartPage = AddTable("StartPage", "StartPage")
        Favorite = AddTable("Favorite", "Title")
        HomePage = AddTable("HomePage", "HomePage")
    End Sub

    Private Function AddTable(tableName As String, textColumn As String) As DataTable
        Dim table As DataTable = Tables.Add(tableName)
        Dim id As DataColumn = table.Columns.Add("ID", GetType(Integer))
        ' New rows count down from -1 until the database gives them their real ID.
        id.AutoIncrement = True
        id.AutoIncrementSeed = -1
        id.AutoIncrementStep = -1
        table.PrimaryKey = {id}
        table.Columns.Add(textColumn, GetType(String))
        table.Columns.Add("Url", GetType(String))
        Return table
    End Function
End Class

Namespace WelriDexFavoriteDataSetTableAdapters

    ''' <summary>
    ''' Fills one table of WelriDexFavoriteDataSet from the database that
    ''' My.Settings.WelriDexFavoriteConnectionString names, and writes its changes back.
    ''' </summary>
    Public MustInherit Class WelriDexFavoriteTableAdapter
        Inherits System.ComponentModel.Component

        Private ReadOnly TableName As String
        Private ReadOnly TextColumn As String

        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(tableName As String, textColumn As String)
            Me.TableName = tableName
            Me.TextColumn = textColumn
        End Sub

        Private ReadOnly Property SelectText As String
            Get
                Return "SELECT ID, " & TextColumn & ", Url FROM " & TableName
            End Get
        End Property

        Public Function Fill(dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Using connection As SqliteConnection = OpenConnection(), adapter As New SqliteDataAdapter(SelectText, connection)
                Return adapter.Fill(dataTable)
            End Using
        End Function

        ''' <summary>
        ''' Writes the added, changed and deleted rows and returns how many were written. An added
        ''' row takes the ID the database gave it.
        ''' </summary>
        Public Function Update(dataTable As DataTable) As Integer
            Using connection As SqliteConnection = OpenConnection(), adapter As New SqliteDataAdapter()
                adapter.InsertCommand = NewCommand(connection, "INSERT INTO " & TableName & " (" & TextColumn & ", Url) VALUES (@Text, @Url)")
                adapter.UpdateCommand = NewCommand(connection, "UPDATE " & TableName & " SET " & TextColumn & " = @Text, Url = @Url WHERE ID = @ID")
                adapter.DeleteCommand = NewCommand(connection, "DELETE FROM " & TableName & " WHERE ID = @ID")
                AddHandler adapter.RowUpdated,
                    Sub(sender As Object, e As Common.RowUpdatedEventArgs)
                        If e.StatementType = StatementType.Insert AndAlso e.RecordsAffected = 1 Then
                            e.Row("ID") = CInt(New SqliteCommand("SELECT last_insert_rowid()", connection).ExecuteScalar())
                        End If
                    End Sub
                Return adapter.Update(dataTable)
            End Using
        End Function

        Private Function NewCommand(connection As SqliteConnection, commandText As String) As SqliteCommand
            Dim command As New SqliteCommand(commandText, connection)
            command.Parameters.Add(New SqliteParameter("@Text", DbType.String, TextColumn))
            command.Parameters.Add(New SqliteParameter("@Url", DbType.String, "Url"))
            command.Parameters.Add(New SqliteParameter("@ID", DbType.Int32, "ID") With {.SourceVersion = DataRowVersion.Original})
            Return command
        End Function

        ''' <summary>
        ''' A database file that does not exist yet is created, and WelriDexFavorite.sql beside the
        ''' program gives it its tables and first rows.
        ''' </summary>
        Private Shared Function OpenConnection() As SqliteConnection
            Dim connection As New SqliteConnection(My.Settings.WelriDexFavoriteConnectionString)
            connection.Open()
            Using check As New SqliteCommand("SELECT count(*) FROM sqlite_master WHERE name = 'StartPage'", connection)
                If CLng(check.ExecuteScalar()) = 0 Then
                    Dim script As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WelriDexFavorite.sql"))
                    Using create As New SqliteCommand(script, connection)
                        create.ExecuteNonQuery()
                    End Using
                End If
            End Using
            Return connection
        End Function
    End Class

    Public Class StartPageTableAdapter
        Inherits WelriDexFavoriteTableAdapter

        Public Sub New()
            MyBase.New("StartPage", "StartPage")
        End Sub
    End Class

    Public Class FavoriteTableAdapter
        Inherits WelriDexFavoriteTableAdapter

        Public Sub New()
            MyBase.New("Favorite", "Title")
        End Sub
    End Class

    Public Class HomePageTableAdapter
        Inherits WelriDexFavoriteTableAdapter

        Public Sub New()
            MyBase.New("HomePage", "HomePage")
        End Sub
    End Class

End Namespace
