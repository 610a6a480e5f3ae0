Imports System.Web.Mvc
Imports System.Web.Routing

''' <summary>
''' Die Klasse Global dient dazu, Anwendungsebenenereignisse zu verarbeiten. 
''' </summary>
Partial Public Class MvcApplication
    Inherits System.Web.HttpApplication

    Sub Application_Start()

        AreaRegistration.RegisterAllAreas()
        RegisterRoutes(RouteTable.Routes)
    End Sub

End Class
