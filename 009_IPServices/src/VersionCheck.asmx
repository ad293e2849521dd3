<%@ WebService Language="VB" CodeBehind="VersionCheck.asmx.vb" Class="IPServices.VersionCheck" %>
