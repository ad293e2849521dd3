<%@ WebService Language="VB" CodeBehind="EmailAccounts.asmx.vb" Class="IPServices.EmailAccounts" %>
