Imports System.Collections.Specialized

''' <summary>
''' web.config's appSettings as one application-wide collection that can be written in memory: SwitchGlobalMode writes
''' GlobalMaintenance, Index and Maintenance.asmx read it. Mono's System.Web.Configuration.WebConfigurationManager.AppSettings
''' keeps a separate copy per request path, so a value written on /Home/SwitchGlobalMode was never seen on / or on
''' /Maintenance.asmx. A type of the GarraNor namespace comes before an imported one, so HomeController and Maintenance use
''' this class.
''' </summary>
Public NotInheritable Class WebConfigurationManager
    Private Shared ReadOnly settings As New NameValueCollection(System.Web.Configuration.WebConfigurationManager.AppSettings)

    Public Shared ReadOnly Property AppSettings As NameValueCollection
        Get
            Return settings
        End Get
    End Property
End Class
