<%@ Application Codebehind="Global.asax.vb" Inherits="MDT_MonitoringService_MVCDemo.MvcApplication" Language="VB" %>
