<%@ Page Inherits="MessagesPage" %>
