<%@ WebService Language="C#" Class="WebServices.ActiveDirectory" %>
