<%@ WebService Language="VB" CodeBehind="Maintenance.asmx.vb" Class="GarraNor.Maintenance" %>
