<%@ WebService Language="vb" CodeBehind="Service1.asmx.vb" Class="PreStagedComputers.Service1" %>
