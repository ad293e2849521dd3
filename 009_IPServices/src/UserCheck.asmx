<%@ WebService Language="VB" CodeBehind="UserCheck.asmx.vb" Class="IPServices.UserCheck" %>
