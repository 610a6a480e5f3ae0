Imports System.Web.Mvc
Imports System.Web.Routing

Partial Public Class MvcApplication

    Shared Sub RegisterRoutes(ByVal routes As RouteCollection)
        ' Requests for .axd handlers skip MVC routing.
        routes.IgnoreRoute("{resource}.axd/{*pathInfo}")

        ' With this route "/" maps to Home/Index, and "/Home/SwitchLocationMode/5" passes id 5.
        routes.MapRoute( _
            "Default", _
            "{controller}/{action}/{id}", _
            New With {.controller = "Home", .action = "Index", .id = UrlParameter.Optional} _
        )
    End Sub

End Class
