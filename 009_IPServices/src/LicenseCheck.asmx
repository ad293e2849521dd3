<%@ WebService Language="VB" CodeBehind="LicenseCheck.asmx.vb" Class="IPServices.LicenseCheck" %>
