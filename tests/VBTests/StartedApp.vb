Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.IO
Imports System.Net

''' <summary>
''' Class fixture base: starts one web app with scripts/start.sh APP (its stand-ins included) and stops it with scripts/stop.sh.
''' </summary>
Public MustInherit Class StartedApp
    Implements IDisposable

    Public ReadOnly Root As String
    Public ReadOnly App As String

    ''' <summary>
    ''' Walks up from the build output until the folder holding Backend.slnx is found. TrimEnd
    ''' removes a trailing slash so that GetDirectoryName moves up one level instead of only
    ''' dropping the slash.
    ''' </summary>
    Protected Sub New(ByVal app As String)
        Me.App = app
        Root = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(Root, "Backend.slnx"))
            Root = Path.GetDirectoryName(Root.TrimEnd("/"c))
        Loop
        ' A failed start throws from the constructor, so the fixture fails with the script's
        ' output.
        Dim output = Script("start.sh")
        If output IsNot Nothing Then Throw New Exception("start.sh " & app & " failed: " & output)
    End Sub

    ''' <summary>Runs scripts/NAME APP; Nothing when it succeeds, else its output.</summary>
    Private Function Script(ByVal name As String) As String
        ' The script path is quoted so it survives spaces, and the app name is passed as its
        ' argument.
        Dim info As New ProcessStartInfo("bash", """" & Path.Combine(Root, "scripts", name) & """ " & App)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        Using p = Process.Start(info)
            ' Stderr is drained asynchronously while stdout is read, so a full pipe on either
            ' stream cannot stall the child process.
            Dim errors = p.StandardError.ReadToEndAsync()
            Dim output = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            ' The two outputs are joined only when the exit code is non-zero.
            Return If(p.ExitCode = 0, Nothing, output & errors.Result)
        End Using
    End Function

    ''' <summary>Runs SQL with @p0, @p1, ... on a database of the app's SQL Server stand-in; the first column of the first row.</summary>
    Public Shared Function Sql(ByVal connectionString As String, ByVal text As String, ByVal ParamArray values() As Object) As Object
        ' Values bind by position to @p0, @p1 and so on. ExecuteScalar yields the first column of
        ' the first row, Nothing for no rows, and DBNull for a NULL.
        Using connection As New SqlConnection(connectionString), command As New SqlCommand(text, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The result of stop.sh is ignored.
        Script("stop.sh")
    End Sub

End Class

''' <summary>A browser of a started app: keeps its cookies, does not follow redirects.</summary>
Public Class Browser
    Private ReadOnly site As String
    Private ReadOnly cookies As New CookieContainer()
    Public Status As HttpStatusCode
    Public Location As String
    Public Body As String

    Public Sub New(ByVal site As String)
        Me.site = site
    End Sub

    ''' <summary>
    ''' Get and Post return the browser itself, so a request can be chained with a read of Status or
    ''' Body.
    ''' </summary>
    Public Function [Get](ByVal path As String) As Browser
        Return Send(path, Nothing)
    End Function

    Public Function Post(ByVal path As String, ByVal form As String) As Browser
        Return Send(path, form)
    End Function

    Private Function Send(ByVal path As String, ByVal form As String) As Browser
        Dim request = CType(WebRequest.Create(site & path), HttpWebRequest)
        request.CookieContainer = cookies
        ' Redirects are not followed, so tests see the 302 response and its Location.
        request.AllowAutoRedirect = False
        If form IsNot Nothing Then
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            Using writer As New StreamWriter(request.GetRequestStream())
                writer.Write(form)
            End Using
        End If
        Dim response As HttpWebResponse
        Try
            response = CType(request.GetResponse(), HttpWebResponse)
        Catch ex As WebException When ex.Response IsNot Nothing
            response = CType(ex.Response, HttpWebResponse)
        End Try
        Using response
            ' Status, Location and Body are overwritten by every request. Location is Nothing when
            ' the header is absent.
            Status = response.StatusCode
            Location = response.Headers("Location")
            Using reader As New StreamReader(response.GetResponseStream())
                Body = reader.ReadToEnd()
            End Using
        End Using
        Return Me
    End Function
End Class
