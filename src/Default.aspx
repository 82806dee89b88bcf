<%@ Page Language="VB" MasterPageFile="~/mainpage.master" %>
<asp:Content ContentPlaceHolderID="ContentPlaceHolder1" runat="server">Welcome.</asp:Content>
