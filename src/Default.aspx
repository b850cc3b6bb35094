<%@ Page Language="VB" AutoEventWireup="false" CodeFile="Default.aspx.vb" Inherits="_Default" Debug="true"  %>
<%@ Register Src="~/UserControls/footer.ascx" TagName="footer" TagPrefix="uc3" %>
<%@ Register Src="~/UserControls/menu.ascx" TagName="menu" TagPrefix="uc1" %>
<%@ Register Src="~/UserControls/banner.ascx" TagName="banner" TagPrefix="uc2" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <meta http-equiv="Content-Type" content="text/html; charset=UTF-8" />
    <title>Welcome to ZENNENIA Leather Pvt. Ltd.</title>
    <meta name="viewport" content="initial-scale=1, width=device-width" />
	<link href="https://fonts.googleapis.com/css?family=Open+Sans" rel="stylesheet" type="text/css" />
	<link href="https://fonts.googleapis.com/css?family=Lato" rel="stylesheet" type="text/css" />
</head>
<body class="home blog">
    <form id="form1" runat="server">
    <header id="mainheader">

  <uc1:menu ID="menu1" runat="server" />

  </section>

  <section id="slider">

   <uc2:banner ID="banner1" runat="server" />      
  </section>
<!--//slider -->

  <section id="content">
    <div class="wrapper">

      <div class="operational-text">
        <div class="hpad60">
          <h1>ZENNENIA Group is managed by a crew of tanners a handful of softies with combined experience of 42 long years. A closely-knit team of experts who understand and care for the money you spend.</h1>
        </div>
      </div>
    </div>
    <!-- // wrapper-->
  </section>

<!-- // content section-->

<uc3:footer ID="footer1" runat="server" />
    </form>
</body>
</html>
