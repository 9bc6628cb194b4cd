<%@ Application Inherits="SS_Calc.Global" %>
