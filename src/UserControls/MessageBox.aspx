<%@ Page Inherits="Pelravia.UserControls.MessageBox" %>
<!DOCTYPE html>
<html>
<head>
    <title>Message</title>
</head>
<body>
    <form runat="server">
        <p><asp:Label ID="uxText" runat="server" /></p>
        <p><asp:Label ID="uxDetails" runat="server" /></p>
        <input type="button" value="OK" onclick="window.returnValue = true; window.close();" />
        <input type="button" value="Cancel" onclick="window.returnValue = false; window.close();" />
    </form>
</body>
</html>
