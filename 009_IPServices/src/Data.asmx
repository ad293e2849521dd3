<%@ WebService Language="VB" CodeBehind="Data.asmx.vb" Class="IPServices.Data" %>
