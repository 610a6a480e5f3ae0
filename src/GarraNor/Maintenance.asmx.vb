Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Web.Configuration
Imports System.Data.Objects
Imports System.Data.Objects.SqlClient

''' <summary>
''' Summary description for Maintenance
''' </summary>
<WebService(Namespace:="http://maintenance.example/", Description:="RENVATEC 2011 Demo web service")>
<WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)>
<ToolboxItem(False)>
Public Class Maintenance
    Inherits System.Web.Services.WebService

    <WebMethod(Description:="Demo Service for RENVATEC 2011. Checks if requested location is in Maintenance Mode. Returns YES if in Maintenance, NO if not.")>
    Public Function IsInMaintenanceMode(ByVal LocationIdentifier As String) As String

        Dim GlobalMode As String
        Dim Result As LocationIdentity

        GlobalMode = WebConfigurationManager.AppSettings("GlobalMaintenance")

        ' The global setting overrides every location. When it is exactly "YES", the answer is
        ' "YES" without any database lookup.
        If GlobalMode = "YES" Then
            Return GlobalMode
        Else
            ' In Visual Basic a Nothing string compares equal to "", so a null identifier is
            ' treated like an empty one and answers "NO".
            If LocationIdentifier <> "" Then
                ' The context is created per call and disposed when the Using block exits,
                ' including through the Return statements inside it.
                Using Context As New MDT2010_ProdEntities
                    Dim Maintenance As String
                    Maintenance = String.Empty
                    ' The identifier is matched against DefaultGateway in the mapping table, and
                    ' the first match's LocationIdentity is taken. If nothing matches, Maintenance
                    ' stays empty.
                    Result = Context.LocationIdentity_DefaultGateway.Where(Function(l) l.DefaultGateway = LocationIdentifier).Select(Function(l) l.LocationIdentity).FirstOrDefault
                    If Result IsNot Nothing Then
                        Maintenance = Result.Maintenance
                    End If
                    ' Only an exact "YES" counts. A gateway with no mapping, a stored "NO" or any
                    ' other value returns "NO".
                    If Maintenance = "YES" Then
                        Return "YES"
                    Else
                        Return "NO"
                    End If
                End Using
            Else
                Return "NO"
            End If
        End If


    End Function

End Class
