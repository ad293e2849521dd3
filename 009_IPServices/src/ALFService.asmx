<%@ WebService Language="VB" CodeBehind="ALFService.vb" Class="IPServices.ALFService" %>
