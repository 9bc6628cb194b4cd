<%@ Application Inherits="WS_Calc.Global" %>
