<%@ Control Language="VB" %>
<nav id="menu"><ul><li><a href="Default.aspx">Home</a></li></ul></nav>
