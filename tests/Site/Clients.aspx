<%@ Page Inherits="ClientsPage" %>
