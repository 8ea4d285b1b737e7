<%@ Page Title="Home" MasterPageFile="~/mobile.master" %>
<asp:Content ContentPlaceHolderID="ContentPlaceHolder1" runat="server">
    <p>Welcome to the mobile site.</p>
</asp:Content>
