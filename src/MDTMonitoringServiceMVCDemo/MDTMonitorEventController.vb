' Takes deployment progress events as query parameters and forwards them to a second monitoring
' service whose base address comes from the MDTMonitoringURL app setting. It returns an identifier
' to the caller as XML. The forwarded call's XML reply can supply that identifier, and if nothing
' usable comes back a new GUID is used. Each event with a computer name is logged through NLog.
Imports System.Web
Imports System.Web.Configuration
Imports System.Web.Mvc
Imports NLog

Public Class MDTMonitorEventController
    Inherits System.Web.Mvc.Controller

    Private logger As Logger = LogManager.GetCurrentClassLogger()

    '
    ' GET: /MDTMonitorEvent/PostEvent

    Function PostEvent(ByVal uniqueID As String, ByVal computerName As String, ByVal messageId As String, ByVal severity As String, ByVal stepName As String, ByVal currentStep As Short?, ByVal totalSteps As Short?, ByVal id As String, ByVal message As String, ByVal dartIP As String, ByVal dartPort As String, ByVal dartTicket As String, ByVal vmHost As String, ByVal vmName As String) As ActionResult

        ' Events without a computer name are neither forwarded nor logged. The caller's uniqueID
        ' is echoed back unchanged, and a null one gives an empty response because XmlResult skips
        ' serialization for Nothing.
        If Not String.IsNullOrEmpty(computerName) Then

            Try
                Dim params As String = "uniqueID=" + HttpUtility.UrlEncode(uniqueID)
                params += "&computerName=" + HttpUtility.UrlEncode(computerName)
                params += "&messageID=" + HttpUtility.UrlEncode(messageId)
                params += "&severity=" + HttpUtility.UrlEncode(severity)
                params += "&stepName=" + HttpUtility.UrlEncode(stepName)
                ' A null Short? gives an empty string from ToString, so a missing step number is
                ' sent as an empty value.
                params += "&currentStep=" + HttpUtility.UrlEncode(currentStep.ToString())
                params += "&totalSteps=" + HttpUtility.UrlEncode(totalSteps.ToString())
                params += "&id=" + HttpUtility.UrlEncode(id)
                params += "&message=" + HttpUtility.UrlEncode(message)
                params += "&dartIP=" + HttpUtility.UrlEncode(dartIP)
                params += "&dartPort=" + HttpUtility.UrlEncode(dartPort)
                params += "&dartTicket=" + HttpUtility.UrlEncode(dartTicket)
                params += "&vmHost=" + HttpUtility.UrlEncode(vmHost)
                params += "&vmName=" + HttpUtility.UrlEncode(vmName)


                ' The request targets the same controller/action path, appended to the configured
                ' base address.
                Dim url As String = WebConfigurationManager.AppSettings("MDTMonitoringURL") + "/MDTMonitorEvent/PostEvent?"

                Dim uri As New Uri(url + params)

                Dim httpClient As New System.Net.WebClient

                Dim responseStream As IO.Stream = httpClient.OpenRead(uri)

                Dim reader As New System.IO.StreamReader(responseStream)
                Dim xmlDocument As New Xml.XmlDocument
                ' Clearing the resolver keeps DTDs or external entities in the reply from being
                ' fetched.
                xmlDocument.XmlResolver = Nothing
                Dim responseText As String
                responseText = reader.ReadToEnd()
                reader.Close()

                ' Load the xml string into the XmlDocument
                xmlDocument.LoadXml(responseText)

                ' The text of the document's root element replaces the caller's uniqueID. An
                ' empty reply is then replaced by a new GUID below.
                If xmlDocument.ChildNodes.Count > 0 Then
                    uniqueID = xmlDocument.DocumentElement.InnerText
                End If

            Catch ex As Exception
                ' Any failure, such as a bad setting, a network error or malformed XML, is only
                ' traced. Processing continues with whatever uniqueID holds at that point.
                Trace.WriteLine("Exception: " + ex.Message)
            End Try

            If String.IsNullOrEmpty(uniqueID) Then
                uniqueID = Guid.NewGuid().ToString()
            End If

            logger.Info("{0} - {1} ({2}/{3}) - {4} ({5}) - {6}", computerName, stepName, currentStep, totalSteps, message, messageId, uniqueID)


        End If

        Return New XmlResult(uniqueID)

    End Function

    '
    ' GET: /MDTMonitorEvent/

    Function Index() As ActionResult

        Return New ContentResult

    End Function

End Class
