<%@ Page Inherits="OtpPage" %>
