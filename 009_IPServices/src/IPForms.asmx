<%@ WebService Language="VB" CodeBehind="IPForms.asmx.vb" Class="IPServices.IPForms" %>
