<%@ Page MasterPageFile="~/Site.master" Inherits="ShowMessagePage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server" />
