<%@ Page Inherits="SS_Calc.SS_Calc" AutoEventWireup="false" %>
<html>
<head><title>SS_Calc</title></head>
<body>
<form id="Form1" method="post" runat="server">
<asp:TextBox id="txtNum1" runat="server" /><br />
<select id="cboTerm" runat="server">
<option>＋</option><option>－</option><option>×</option><option>÷</option>
</select>
<asp:TextBox id="txtNum2" runat="server" /><hr />
<asp:Button id="cmdExec" runat="server" Text="＝" />
<asp:TextBox id="txtAns" runat="server" ReadOnly="True" />
</form>
</body>
</html>
