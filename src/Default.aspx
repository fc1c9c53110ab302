<%@ Page Theme="LightBlueTheme" %>
<html>
<head runat="server"><title>LightBlueTheme</title></head>
<body></body>
</html>
