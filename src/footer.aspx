<%@ Page Language="VB" %>
<html><body>Footer</body></html>
