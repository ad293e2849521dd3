<%@ WebService Language="VB" CodeBehind="Database.asmx.vb" Class="IPServices.Database" %>
