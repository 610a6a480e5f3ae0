Imports System.Net
Imports System.Text.RegularExpressions

''' <summary>
''' GarraNor started by scripts/start.sh garranor (the SQL Server stand-in with MDT2010_Prod, and the site on 8083), and its
''' database.
''' </summary>
Public Class GarraNorSite
    Inherits StartedApp

    ''' <summary>
    ''' The site listens on the port used by the start script, and Database names the MDT2010_Prod
    ''' catalog that the tests read and write directly.
    ''' </summary>
    Public Const Url As String = "http://127.0.0.1:8083"
    Public Const Database As String = "Data Source=127.0.0.1,14333;Initial Catalog=MDT2010_Prod;User ID=sa;Password=sa"

    Public Sub New()
        MyBase.New("garranor")
    End Sub

    ''' <summary>Inserts a location with its default gateway; returns its ID.</summary>
    Public Function AddLocation(location As String, maintenance As String, gateway As String) As Integer
        ' The new row's ID is found again by its Location, so location names must be unique, which
        ' is why the tests append their suffix. The gateway row then reuses that ID.
        Sql(Database, "INSERT INTO LocationIdentity (Location, Maintenance) VALUES (@p0, @p1)", location, maintenance)
        Dim id = CInt(Sql(Database, "SELECT ID FROM LocationIdentity WHERE Location = @p0", location))
        Sql(Database, "INSERT INTO LocationIdentity_DefaultGateway (ID, DefaultGateway) VALUES (@p0, @p1)", id, gateway)
        Return id
    End Function

    Public Function Maintenance(id As Integer) As String
        ' Reads the mode straight from the database, independent of the site, to confirm what the
        ' site wrote.
        Return CStr(Sql(Database, "SELECT Maintenance FROM LocationIdentity WHERE ID = @p0", id))
    End Function

End Class

''' <summary>A browser of the site, with Maintenance.asmx.</summary>
Public Class GarraNorBrowser
    Inherits Browser

    Public Sub New()
        MyBase.New(GarraNorSite.Url)
    End Sub

    ''' <summary>Maintenance.asmx IsInMaintenanceMode over HTTP POST.</summary>
    Public Function IsInMaintenanceMode(gateway As String) As String
        ' The gateway is URL-escaped into the form body, and a 200 is required before the XML
        ' answer is parsed.
        Post("/Maintenance.asmx/IsInMaintenanceMode", "LocationIdentifier=" & Uri.EscapeDataString(gateway))
        Assert.Equal(HttpStatusCode.OK, Status)
        ' The web method answers with a single XML element, and its text ("YES" or "NO") is
        ' returned.
        Return XElement.Parse(Body).Value
    End Function
End Class

Public Class GarraNorTests
    Implements IClassFixture(Of GarraNorSite)

    Private ReadOnly site As GarraNorSite
    ''' <summary>
    ''' The first 8 hex digits of a GUID. xUnit creates a new instance for each test, so every test
    ''' gets its own suffix, which keeps names distinct in the shared database.
    ''' </summary>
    Private ReadOnly unique As String = Guid.NewGuid().ToString("N").Substring(0, 8)

    Public Sub New(site As GarraNorSite)
        Me.site = site
    End Sub

    <Fact>
    Public Sub OverviewListsLocationsWithTheirModesAndSwitches()
        Dim north = site.AddLocation("North " & unique, "YES", "192.0.2.11")
        Dim south = site.AddLocation("South " & unique, "NO", "192.0.2.12")

        Dim page = New GarraNorBrowser().Get("/")

        Assert.Equal(HttpStatusCode.OK, page.Status)
        ' In each row the name, then its mode, then a link to SwitchLocationMode carrying that
        ' location's ID must appear in that order, separated only by whitespace.
        Assert.Matches("<td>North " & unique & "</td>\s*<td>YES</td>\s*<td><a href=""/Home/SwitchLocationMode/" & north & """>", page.Body)
        Assert.Matches("<td>South " & unique & "</td>\s*<td>NO</td>\s*<td><a href=""/Home/SwitchLocationMode/" & south & """>", page.Body)
        ' Either global mode is accepted here, because another test switches it during its run.
        Assert.Matches("Global maintenance mode: <b>(YES|NO)</b>\s*<a href=""/Home/SwitchGlobalMode"">", page.Body)
    End Sub

    <Fact>
    Public Sub SwitchLocationModeFlipsMaintenanceInTheDatabase()
        Dim id = site.AddLocation("West " & unique, "NO", "192.0.2.21")
        Dim browser As New GarraNorBrowser()

        ' The switch answers with 302 Found; the browser does not follow redirects, so the effect
        ' is checked in the database. A second call flips the mode back.
        browser.Get("/Home/SwitchLocationMode/" & id)
        Assert.Equal(HttpStatusCode.Found, browser.Status)
        Assert.Equal("YES", site.Maintenance(id))

        browser.Get("/Home/SwitchLocationMode/" & id)
        Assert.Equal("NO", site.Maintenance(id))
    End Sub

    <Fact>
    Public Sub SwitchGlobalModePutsEveryGatewayInMaintenanceAndBack()
        site.AddLocation("East " & unique, "NO", "192.0.2.31")
        Dim browser As New GarraNorBrowser()
        ' This baseline comes from the location's own mode while the global mode is off.
        Assert.Equal("NO", browser.IsInMaintenanceMode("192.0.2.31"))

        browser.Get("/Home/SwitchGlobalMode")
        Assert.Equal(HttpStatusCode.Found, browser.Status)
        ' Finally switches the global mode back even when an assertion fails, because the mode is
        ' application-wide state that other tests rely on.
        Try
            Assert.Contains("Global maintenance mode: <b>YES</b>", browser.Get("/").Body)
            Assert.Equal("YES", browser.IsInMaintenanceMode("192.0.2.31"))
            ' A gateway that belongs to no location also reports YES while the global mode is on.
            Assert.Equal("YES", browser.IsInMaintenanceMode("198.51.100.1"))
        Finally
            browser.Get("/Home/SwitchGlobalMode")
        End Try
        ' After switching back, the answer follows the location's own mode again.
        Assert.Equal("NO", browser.IsInMaintenanceMode("192.0.2.31"))
    End Sub

    <Fact>
    Public Sub AboutRenders()
        Dim page = New GarraNorBrowser().Get("/Home/About")

        Assert.Equal(HttpStatusCode.OK, page.Status)
        Assert.Contains("<h2>About</h2>", page.Body)
    End Sub

    <Fact>
    Public Sub IsInMaintenanceModeAnswersFromTheLocationOfTheGateway()
        site.AddLocation("Up " & unique, "YES", "192.0.2.51")
        site.AddLocation("Down " & unique, "NO", "192.0.2.52")
        Dim browser As New GarraNorBrowser()

        Assert.Equal("YES", browser.IsInMaintenanceMode("192.0.2.51"))
        Assert.Equal("NO", browser.IsInMaintenanceMode("192.0.2.52"))
        ' An empty identifier answers NO.
        Assert.Equal("NO", browser.IsInMaintenanceMode(""))
    End Sub

    ''' <summary>
    ''' Reads the signed-in user from the "Welcome &lt;b&gt;name&lt;/b&gt;" greeting on About;
    ''' returns Nothing when no one is signed in.
    ''' </summary>
    Private Shared Function SignedInAs(browser As GarraNorBrowser) As String
        Dim welcome = Regex.Match(browser.Get("/Home/About").Body, "Welcome <b>([^<]*)</b>")
        Return If(welcome.Success, welcome.Groups(1).Value, Nothing)
    End Function

    <Fact>
    Public Sub RegisterLogOffAndLogOn()
        Dim user = "user" & unique
        Dim browser As New GarraNorBrowser()

        ' Register, and land signed in; the same name again is refused with AccountValidation's message.
        browser.Post("/Account/Register", "UserName=" & user & "&Email=" & user & "%40example.org&Password=secret1&ConfirmPassword=secret1")
        Assert.Equal(HttpStatusCode.Found, browser.Status)
        Assert.Equal(user, SignedInAs(browser))
        ' A new browser has no cookies, so this second registration is attempted anonymously and
        ' only shows the error page.
        Assert.Contains("That user name is taken.", New GarraNorBrowser().Post("/Account/Register",
            "UserName=" & user & "&Email=other%40example.org&Password=secret1&ConfirmPassword=secret1").Body)

        ' Log off, log on with the right password, a wrong one and no user name.
        browser.Get("/Account/LogOff")
        Assert.Equal(HttpStatusCode.Found, browser.Status)
        Assert.Null(SignedInAs(browser))

        browser.Post("/Account/LogOn", "UserName=" & user & "&Password=wrong12")
        Assert.Contains("The user name or password provided is incorrect.", browser.Body)
        Assert.Null(SignedInAs(browser))

        ' An empty UserName produces the Required message, built from the DisplayName "User name".
        browser.Post("/Account/LogOn", "UserName=&Password=secret1")
        Assert.Contains("The User name field is required.", browser.Body)

        browser.Post("/Account/LogOn", "UserName=" & user & "&Password=secret1")
        Assert.Equal(HttpStatusCode.Found, browser.Status)
        Assert.Equal(user, SignedInAs(browser))
    End Sub

    <Fact>
    Public Sub ChangePassword()
        Dim user = "pass" & unique
        Dim browser As New GarraNorBrowser()

        ' An anonymous request is redirected to LogOn, with a ReturnUrl pointing back here.
        browser.Get("/Account/ChangePassword")
        Assert.Equal(HttpStatusCode.Found, browser.Status)
        Assert.Contains("/Account/LogOn?ReturnUrl=", browser.Location)

        browser.Post("/Account/Register", "UserName=" & user & "&Email=" & user & "%40example.org&Password=oldpass1&ConfirmPassword=oldpass1")
        ' Registering signed this browser in and its cookie is kept, so the password change
        ' applies to the new user.
        browser.Post("/Account/ChangePassword", "OldPassword=oldpass1&NewPassword=newpass1&ConfirmPassword=newpass1")
        Assert.Equal(HttpStatusCode.Found, browser.Status)
        Assert.Contains("/Account/ChangePasswordSuccess", browser.Location)
        Assert.Contains("Your password has been changed successfully.", browser.Get("/Account/ChangePasswordSuccess").Body)

        browser.Get("/Account/LogOff")
        ' After the change the old password must be refused and the new one accepted.
        browser.Post("/Account/LogOn", "UserName=" & user & "&Password=oldpass1")
        Assert.Contains("The user name or password provided is incorrect.", browser.Body)
        browser.Post("/Account/LogOn", "UserName=" & user & "&Password=newpass1")
        Assert.Equal(user, SignedInAs(browser))
    End Sub

End Class
