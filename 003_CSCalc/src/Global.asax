<%@ Application Inherits="CS_Calc.Global" %>
