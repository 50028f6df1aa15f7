<%@ Page Inherits="CrystalViewer" %>
