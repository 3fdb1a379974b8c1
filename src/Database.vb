Imports System.IO
Imports System.Web.Hosting
Imports Mono.Data.Sqlite

Namespace Passwordstate

    ''' <summary>The data layer: one SQLite file, its path set in web.config, created from App_Data/schema.sql when new.</summary>
    Public Class Database

        ''' <summary>
        ''' Serialises the file-exists check, the open and the schema run, so two first requests
        ''' cannot both find the file missing and both run schema.sql against it.
        ''' </summary>
        Private Shared ReadOnly SchemaLock As New Object()

        Private Shared Function Open() As SqliteConnection
            ' The setting is read again on every call and passed through MapPath, so it is treated
            ' as a virtual path and not as a disk path.
            Dim path As String = HostingEnvironment.MapPath(System.Configuration.ConfigurationManager.AppSettings("DatabasePath"))
            Dim connection As New SqliteConnection("Data Source=" & path & ";Version=3")
            SyncLock SchemaLock
                ' Checked before Open because opening a SQLite connection creates a missing file;
                ' checked afterwards, the file would always exist and the schema would never be
                ' applied.
                Dim isNew As Boolean = Not File.Exists(path)
                connection.Open()
                If isNew Then
                    Using command As New SqliteCommand(File.ReadAllText(HostingEnvironment.MapPath("~/App_Data/schema.sql")), connection)
                        command.ExecuteNonQuery()
                    End Using
                End If
            End SyncLock
            ' The connection is returned open, and the caller owns it and must dispose it, as
            ' Query and Execute do with Using.
            Return connection
        End Function

        ''' <summary>Values are bound in order to the parameters @p0, @p1, ...</summary>
        Private Shared Function Command(connection As SqliteConnection, sql As String, values As Object()) As SqliteCommand
            Dim result As New SqliteCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                ' Value i binds @pi, and Nothing is bound as DBNull so that it reaches SQLite as
                ' NULL. Example: values {"a", Nothing} bind @p0 = 'a' and @p1 = NULL.
                result.Parameters.AddWithValue("@p" & i, If(values(i) Is Nothing, DBNull.Value, values(i)))
            Next
            Return result
        End Function

        Public Shared Function Query(sql As String, ParamArray values As Object()) As DataTable
            Using connection = Open(), selection = Command(connection, sql, values), adapter As New SqliteDataAdapter(selection)
                Dim table As New DataTable()
                ' Fill reads every row into memory, so the table stays usable after the Using
                ' block has closed the connection.
                adapter.Fill(table)
                Return table
            End Using
        End Function

        Public Shared Sub Execute(sql As String, ParamArray values As Object())
            Using connection = Open(), update = Command(connection, sql, values)
                update.ExecuteNonQuery()
            End Using
        End Sub
    End Class

End Namespace
