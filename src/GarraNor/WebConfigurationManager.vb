Imports System.Collections.Specialized

''' <summary>
''' Stands in for System.Web.Configuration.WebConfigurationManager.AppSettings, because Mono's behaves otherwise than the one
''' GarraNor was written for: Mono keeps a separate in-memory copy of appSettings per request path, so the GlobalMaintenance that
''' SwitchGlobalMode writes on /Home/SwitchGlobalMode would not be seen on / or on /Maintenance.asmx. Here the application has one
''' copy, read from web.config at first use. A type of the GarraNor namespace comes before an imported one, so HomeController
''' and Maintenance use this class.
''' </summary>
Public NotInheritable Class WebConfigurationManager
    Private Shared ReadOnly settings As New NameValueCollection(System.Web.Configuration.WebConfigurationManager.AppSettings)

    Public Shared ReadOnly Property AppSettings As NameValueCollection
        Get
            Return settings
        End Get
    End Property
End Class
