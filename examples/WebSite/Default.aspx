<%@ Page AutoEventWireup="false" Inherits="WebSite._Default" %>
<!DOCTYPE html>
<html>
<head runat="server">
    <title></title>
</head>
<body>
    <h1><asp:Literal ID="litHeader" runat="server" /></h1>
    <p><asp:Literal ID="litPage" runat="server" /></p>
    <div id="module"><asp:Literal ID="litModule" runat="server" /></div>
    <h2>Countries</h2>
    <ul id="countries"><asp:Literal ID="litCountries" runat="server" /></ul>
    <h2>Locations</h2>
    <ul id="locations"><asp:Literal ID="litLocations" runat="server" /></ul>
    <h2>News</h2>
    <ul id="news"><asp:Literal ID="litNews" runat="server" /></ul>
</body>
</html>
