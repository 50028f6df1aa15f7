<%@ Page MasterPageFile="~/Site.master" Inherits="DownloadReportPage" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server" />
