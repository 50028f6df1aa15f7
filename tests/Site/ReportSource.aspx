<%@ Page Inherits="ReportSourcePage" %>
