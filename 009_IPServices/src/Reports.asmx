<%@ WebService Language="VB" CodeBehind="Reports.vb" Class="IPServices.Reports" %>
