<%@ Application Codebehind="Global.asax.vb" Inherits="GarraNor.MvcApplication" Language="VB" %>
