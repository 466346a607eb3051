<%@ Page Language="C#" AutoEventWireup="false" MasterPageFile="~/Master.Master" CodeBehind="ContactUs.aspx.vb" Inherits="ZendeLia.ContactUs" %>
<asp:Content ID="Content1" ContentPlaceHolderID="CONTENT" runat="server">
    <h1>Contact Us</h1>
    <form id="contactform" runat="server">
        <p><label>Name <input type="text" id="txtName" runat="server" /></label></p>
        <p><label>Email Address <input type="text" id="txtEmail" runat="server" /></label></p>
        <p><label>Contact Number <input type="text" id="txtContactNumber" runat="server" /></label></p>
        <p><label>Message <textarea id="txtMessage" runat="server"></textarea></label></p>
        <asp:Button ID="Button1" runat="server" Text="Send" />
    </form>
</asp:Content>
