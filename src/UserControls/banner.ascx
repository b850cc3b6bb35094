<%@ Control Language="VB" %>
<div class="banner">ZENNENIA Leather Pvt. Ltd.</div>
