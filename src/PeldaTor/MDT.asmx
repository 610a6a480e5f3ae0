<%@ WebService Language="C#" CodeBehind="MDT.cs" Class="PeldaTor.MDT" %>
