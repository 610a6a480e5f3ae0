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

    Protected Sub New(ByVal app As String)
        Me.App = app
        Root = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(Root, "Backend.slnx"))
            Root = Path.GetDirectoryName(Root.TrimEnd("/"c))
        Loop
        Dim output = Script("start.sh")
        If output IsNot Nothing Then Throw New Exception("start.sh " & app & " failed: " & output)
    End Sub

    ''' <summary>Runs scripts/NAME APP; Nothing when it succeeds, else its output.</summary>
    Private Function Script(ByVal name As String) As String
        Dim info As New ProcessStartInfo("bash", """" & Path.Combine(Root, "scripts", name) & """ " & App)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        Using p = Process.Start(info)
            Dim errors = p.StandardError.ReadToEndAsync()
            Dim output = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return If(p.ExitCode = 0, Nothing, output & errors.Result)
        End Using
    End Function

    ''' <summary>GET of a URL on the started app: the status code and the body.</summary>
    Public Shared Function [Get](ByVal url As String) As Tuple(Of HttpStatusCode, String)
        Dim request = CType(WebRequest.Create(url), HttpWebRequest)
        Dim response As HttpWebResponse
        Try
            response = CType(request.GetResponse(), HttpWebResponse)
        Catch ex As WebException When ex.Response IsNot Nothing
            response = CType(ex.Response, HttpWebResponse)
        End Try
        Using reader As New StreamReader(response.GetResponseStream())
            Return Tuple.Create(response.StatusCode, reader.ReadToEnd())
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Script("stop.sh")
    End Sub

End Class
