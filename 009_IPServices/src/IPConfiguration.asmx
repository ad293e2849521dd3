<%@ WebService Language="VB" CodeBehind="IPConfiguration.asmx.vb" Class="IPServices.IPConfiguration" %>
