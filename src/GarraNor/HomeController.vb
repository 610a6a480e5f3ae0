Imports System.Web.Mvc
Imports System.Web.Configuration
Imports System.Data.Objects
Imports System.Data.Objects.SqlClient
Imports System.Web

<HandleError()>
Public Class HomeController
    Inherits System.Web.Mvc.Controller

    ''' <summary>
    ''' One entity context per controller instance, shared by Index and SwitchLocationMode and
    ''' released in Dispose.
    ''' </summary>
    Dim Context As New MDT2010_ProdEntities

    Public Function Index() As ActionResult

        Dim LocationIdentity = Context.LocationIdentities
        Dim GlobalMaintenance As String

        GlobalMaintenance = WebConfigurationManager.AppSettings("GlobalMaintenance")

        Dim viewModel = New MaintenanceViewModel
        ' ToList runs the query now, while the context is still open, so the view receives
        ' materialised rows rather than a pending query.
        viewModel.Locations = LocationIdentity.ToList
        ' The raw setting text is passed through unchanged, so the view sees whatever string is
        ' configured.
        viewModel.GlobalMode = GlobalMaintenance

        Return View("Overview", viewModel)
    End Function

    Public Function SwitchLocationMode(ID As Integer) As ActionResult
        Dim LocationIdentity = Context.LocationIdentities.Where(Function(l) l.ID = ID).FirstOrDefault
        If LocationIdentity IsNot Nothing Then
            ' Toggle rule: only "NO" becomes "YES", and any other stored value, including "YES" or
            ' Nothing, becomes "NO". An unknown ID changes nothing and saves nothing but still
            ' redirects to Index.
            If LocationIdentity.Maintenance = "NO" Then
                LocationIdentity.Maintenance = "YES"
            Else
                LocationIdentity.Maintenance = "NO"
            End If
            Context.SaveChanges()
        End If
        Return RedirectToAction("Index")
    End Function

    Public Function SwitchGlobalMode() As ActionResult
        Dim GlobalMaintenance As String
        GlobalMaintenance = WebConfigurationManager.AppSettings("GlobalMaintenance")

        ' Same toggle on the application setting. An absent setting compares unequal to "NO" and
        ' is therefore set to "NO".
        If GlobalMaintenance = "NO" Then
            WebConfigurationManager.AppSettings("GlobalMaintenance") = "YES"
        Else
            WebConfigurationManager.AppSettings("GlobalMaintenance") = "NO"
        End If
        Return RedirectToAction("Index")
    End Function

    Function About() As ActionResult
        Return View()
    End Function

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then
            Context.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
