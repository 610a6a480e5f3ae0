Imports System.IO
Imports System.Web
Imports System.Web.Mvc
Imports MDT_MonitoringService_MVCDemo

Public Class MDTMonitorEventTests

    <Fact>
    Public Sub PostEventWithoutComputerNameEchoesTheGivenId()
        Dim controller As New MDTMonitorEventController()
        Dim result = controller.PostEvent("abc-1", Nothing, "41000", Nothing, "Install", 1, 5, Nothing, "hi", Nothing, Nothing, Nothing, Nothing, Nothing)

        Dim xml = Assert.IsType(Of XmlResult)(result)
        Assert.Equal("abc-1", xml.ObjectToSerialize)
    End Sub

End Class
