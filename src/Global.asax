<%@ Application Inherits="Global_asax" %>
