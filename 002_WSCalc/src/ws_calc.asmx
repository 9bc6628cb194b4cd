<%@ WebService Class="WS_Calc.WS_Calc" %>
