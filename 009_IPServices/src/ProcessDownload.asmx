<%@ WebService Language="VB" CodeBehind="ProcessDownload.asmx.vb" Class="IPServices.ProcessDownload" %>
