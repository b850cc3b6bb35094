<%@ Control Language="VB" %>
<footer>ZENNENIA Leather Pvt. Ltd. &copy; All rights reserved.</footer>
