<%@ WebService Language="C#" Class="WebServices.OSDDeployment" %>
