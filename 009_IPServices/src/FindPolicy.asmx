<%@ WebService Language="VB" CodeBehind="FindPolicy.asmx.vb" Class="IPServices.FindPolicy" %>
