<%@ Application Inherits="WebCalc.Global" %>
