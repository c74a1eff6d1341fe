<%@ Page Inherits="WebApp.AsyncPage" %>
<html>
<body>
<asp:Label ID="Label1" runat="server" /><br />
<asp:Label ID="Label2" runat="server" />
</body>
</html>
