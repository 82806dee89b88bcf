<%@ Page Language="VB" %>
<html><body>Header</body></html>
