<%@ Page MasterPageFile="~/Site.master" Inherits="_Default" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server" />
