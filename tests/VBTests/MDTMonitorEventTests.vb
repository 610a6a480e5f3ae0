Imports System.IO
Imports System.Net
Imports System.Xml.Linq

Public Class MvcDemoApp
    Inherits StartedApp

    Public Sub New()
        MyBase.New("mvcdemo")
    End Sub
End Class

''' <summary>MDTMonitoringServiceMVCDemo over HTTP, started with its monitoring stand-in by scripts/start.sh mvcdemo.</summary>
Public Class MDTMonitorEventTests
    Implements IClassFixture(Of MvcDemoApp)

    Private Const Url As String = "http://127.0.0.1:8081"
    Private ReadOnly app As MvcDemoApp

    Public Sub New(ByVal app As MvcDemoApp)
        Me.app = app
    End Sub

    ' The site root is PostEvent; an event with a computer name is forwarded and logged, and the monitoring server's id comes back.
    <Fact>
    Public Sub PostEventForwardsLogsAndReturnsTheId()
        Dim browser = New Browser(Url).Get("/?computerName=PC1&uniqueID=&stepName=Install&currentStep=1&totalSteps=5&message=hi&messageId=41000")
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        Dim id = XDocument.Parse(browser.Body).Root.Value
        Assert.NotEmpty(id)
        Assert.Contains("for " & id & ":", File.ReadAllText(Path.Combine(app.Root, "run", "mvcdemo", "monitoring.log")))
        Dim log = Path.Combine(app.Root, "run", "mvcdemo", "site", "logs", "MDTMonitoringService.log")
        Assert.Contains("PC1 - Install (1/5) - hi (41000) - " & id, File.ReadAllText(log))

        ' An event without step numbers is forwarded too.
        id = XDocument.Parse(browser.Get("/?computerName=PC2&uniqueID=&stepName=Install&message=hi&messageId=41000").Body).Root.Value
        Assert.Contains("for " & id & ":", File.ReadAllText(Path.Combine(app.Root, "run", "mvcdemo", "monitoring.log")))

        ' Without a computer name nothing is forwarded or logged: the given id is echoed.
        browser.Get("/MDTMonitorEvent/PostEvent?uniqueID=abc-1&stepName=Install")
        Assert.Equal("abc-1", XDocument.Parse(browser.Body).Root.Value)
        Assert.DoesNotContain("abc-1", File.ReadAllText(log))
    End Sub

    ' Index answers with empty content.
    <Fact>
    Public Sub IndexIsEmpty()
        Dim browser = New Browser(Url).Get("/MDTMonitorEvent/Index")
        Assert.Equal(HttpStatusCode.OK, browser.Status)
        Assert.Equal("", browser.Body)
    End Sub

End Class
