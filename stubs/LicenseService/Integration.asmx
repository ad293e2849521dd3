<%-- Stand-in for the product licence service: Integration.asmx served by 009's Integration plus GetProductValidation, which always refuses (Integration.vb). --%>
<%@ WebService Language="VB" CodeBehind="Integration.vb" Class="LicenseService.Integration" %>
