<%@ WebService Language="VB" CodeBehind="ReportError.asmx.vb" Class="IPServices.ReportError" %>
