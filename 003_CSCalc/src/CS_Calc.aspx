<%@ Page Inherits="CS_Calc.CS_Calc" AutoEventWireup="false" %>
<html>
<head><title>CS_Calc</title></head>
<body>
<form id="Form1" method="post" runat="server">
</form>
</body>
</html>
