<%@ WebService Language="C#" Class="WebServices.MDTDeployment" %>
