<%@ WebService Language="VB" CodeBehind="CloudSyncServices.asmx.vb" Class="IPServices.CloudSyncServices" %>
