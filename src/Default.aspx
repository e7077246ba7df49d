<%@ Page Theme="LightGreenTheme" %>
<html>
<head runat="server"><title>LightGreen</title></head>
<body><asp:Label ID="Note" runat="server" Text="No skin" /></body>
</html>
