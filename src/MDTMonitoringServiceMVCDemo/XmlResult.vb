Imports Microsoft.VisualBasic.CompilerServices
Imports System.Web.Mvc
Imports System.Xml.Serialization
Imports System.IO

''' <summary>
''' ActionResult that replaces any buffered output with the XML form of one object.
''' </summary>
Public Class XmlResult
    Inherits ActionResult

    Private m_objectToSerialize As Object

    ''' <summary>
    ''' Initializes a new instance of the <see cref="XmlResult"/> class.
    ''' </summary>
    ''' <param name="objectToSerialize">The object to serialize to XML.</param>
    Public Sub New(ByVal objectToSerialize As Object)
        m_objectToSerialize = objectToSerialize
    End Sub


#Region " Properties "
    ''' <summary>
    ''' Gets the object to be serialized to XML.
    ''' </summary>
    Public ReadOnly Property ObjectToSerialize() As Object
        Get
            Return m_objectToSerialize
        End Get
    End Property

#End Region

#Region " Public Methods "

    ''' <summary>
    ''' Serialises to object to XML and writes the XML to the response stream.
    ''' </summary>
    ''' <param name="context">The controller context for the current request.</param>
    Public Overrides Sub ExecuteResult(ByVal context As ControllerContext)
        ' A null object writes nothing, so the response keeps whatever was already buffered.
        If m_objectToSerialize IsNot Nothing Then
            'Clear all content output from the buffer stream
            context.HttpContext.Response.Clear()

            'Serialize the object as XML directly to the Response stream
            Dim serialize As New XmlSerializer(m_objectToSerialize.GetType)
            context.HttpContext.Response.ContentType = "text/xml"
            ' The serializer follows the runtime type, so a String "abc" is written as an XML
            ' declaration followed by <string>abc</string>.
            serialize.Serialize(context.HttpContext.Response.Output, m_objectToSerialize)
        End If
    End Sub

#End Region

End Class
