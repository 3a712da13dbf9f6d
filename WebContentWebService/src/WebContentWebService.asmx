<%@ WebService Language="VB" CodeBehind="WebContentWebService.asmx.vb" Class="WebContentWebService.WebContentWebService" %>
