<%@ WebService Language="VB" CodeBehind="Integration.asmx.vb" Class="IPServices.Integration" %>
