<%@ Page Inherits="OtherMessagePage" %>
<html>
<body>
    <div id="uxMessageBoardDiv" runat="server" visible="false">
        <asp:Label ID="uxMessageBoard" runat="server" ForeColor="Blue" />
    </div>
</body>
</html>
