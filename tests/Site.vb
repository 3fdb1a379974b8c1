Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports Mono.Data.Sqlite
Imports Xunit

''' <summary>A copy of the site started by the README's start command on free loopback ports, with a fresh database.</summary>
Public Class Site
    Implements IDisposable

    ''' <summary>
    ''' A new GUID gives each fixture its own folder, so runs do not share files. Dispose deletes
    ''' the folder.
    ''' </summary>
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "edit-page-tests-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Address As String
    ''' <summary>
    ''' The same variables are passed to the script both when it starts the site and when it stops
    ''' it.
    ''' </summary>
    Private ReadOnly environment As New Dictionary(Of String, String)

    Public Sub New()
        Dim port = FreePort()
        Address = "http://127.0.0.1:" & port
        environment("SITE_DIR") = Root
        environment("PORT") = port.ToString()
        environment("FASTCGI_PORT") = FreePort().ToString()
        environment("SKIP_BUILD") = "1"
        RunStart("")
    End Sub

    ''' <summary>
    ''' Binding port 0 lets the system pick a free port. The listener is stopped after its port is
    ''' read so that the started site can bind it.
    ''' </summary>
    Private Shared Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return port
    End Function

    Private Sub RunStart(arguments As String)
        ' The repository is taken as four levels above the test output folder, where the start
        ' script lives.
        Dim repository = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."))
        Dim info As New ProcessStartInfo("bash", Path.Combine(repository, "start") & " " & arguments) With {.UseShellExecute = False}
        For Each pair In environment
            info.EnvironmentVariables(pair.Key) = pair.Value
        Next
        Using process = System.Diagnostics.Process.Start(info)
            process.WaitForExit()
            ' A non-zero exit fails the fixture, and with it every test in the collection.
            Assert.Equal(0, process.ExitCode)
        End Using
    End Sub

    ''' <summary>Puts back the rows that the schema starts with, so that each test starts from them.</summary>
    Public Sub Reset()
        ' A single batch runs all these statements, with @p3 used twice. It leaves exactly one
        ' SystemSettings row for SetColumns(Nothing, ...) to update.
        Execute("DELETE FROM SystemSettings; INSERT INTO SystemSettings (MailServer, SiteURL) VALUES (@p0, @p1);" &
                "UPDATE EmailTemplates SET Enabled = @p2; DELETE FROM EmailQueue; DELETE FROM UserAccountPolicies;" &
                "DELETE FROM SecurityAdministrators WHERE UserID = @p3; INSERT INTO SecurityAdministrators (UserID, Role) VALUES (@p3, @p4)",
                "localhost", "http://localhost", "True", "LOCAL\administrator", "PS User Accounts")
    End Sub

    ''' <summary>Adds (or replaces) an account with the schema's defaults and a name and email address.</summary>
    Public Sub AddUser(userID As String)
        ' REPLACE rewrites the whole row, so columns set by an earlier test return to their
        ' defaults.
        Execute("INSERT OR REPLACE INTO Users (UserID, FirstName, Surname, EmailAddress) VALUES (@p0, @p1, @p2, @p3)", userID, "Jane", "Doe", "jane@example.test")
    End Sub

    ''' <summary>Sets columns, named and valued in turn, of the account's row, or of the system settings where userID is Nothing.</summary>
    Public Sub SetColumns(userID As String, ParamArray columnValues As Object())
        ' userID is always @p0, even for system settings where no WHERE clause uses it, so column
        ' values start at @p1. For example, SetColumns("u", "A", 1) runs "UPDATE Users SET A = @p1
        ' WHERE UserID = @p0".
        Dim values As New List(Of Object) From {userID}
        Dim assignments As New List(Of String)
        For i = 0 To columnValues.Length - 1 Step 2
            ' Column names are pasted into the SQL text, and only the values are bound as
            ' parameters.
            assignments.Add(columnValues(i).ToString() & " = @p" & values.Count)
            values.Add(columnValues(i + 1))
        Next
        Execute("UPDATE " & If(userID Is Nothing, "SystemSettings", "Users") & " SET " & String.Join(", ", assignments) &
                If(userID Is Nothing, "", " WHERE UserID = @p0"), values.ToArray())
    End Sub

    Public Function UserColumn(userID As String, column As String) As Object
        ' ExecuteScalar gives Nothing when no row matches and DBNull when the column is NULL.
        Return Scalar("SELECT " & column & " FROM Users WHERE UserID = @p0", userID)
    End Function

    Private Function Command(connection As SqliteConnection, sql As String, values As Object()) As SqliteCommand
        Dim result As New SqliteCommand(sql, connection)
        For i = 0 To values.Length - 1
            ' Parameters are named @p0, @p1 and so on by position, and Nothing is bound as DBNull.
            result.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
        Next
        Return result
    End Function

    Private Function Open() As SqliteConnection
        ' Each call opens its own connection to the site's database file under Root.
        Dim connection As New SqliteConnection("Data Source=" & Path.Combine(Root, "App_Data", "app.db") & ";Version=3")
        connection.Open()
        Return connection
    End Function

    Public Sub Execute(sql As String, ParamArray values As Object())
        Using connection = Open(), update = Command(connection, sql, values)
            update.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using connection = Open(), query = Command(connection, sql, values)
            Return query.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' The site is stopped before its folder is deleted.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        RunStart("stop")
        Directory.Delete(Root, True)
    End Sub
End Class

''' <summary>
''' xUnit creates one Site for the whole collection, shares it across the classes marked "site",
''' runs their tests one at a time and disposes the Site at the end.
''' </summary>
<CollectionDefinition("site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of Site)
End Class
