<%@ WebService Language="VB" CodeBehind="Persistence.asmx.vb" Class="IPServices.Persistence" %>
