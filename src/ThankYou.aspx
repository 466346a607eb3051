<%@ Page Language="C#" AutoEventWireup="false" MasterPageFile="~/Master.Master" CodeBehind="ThankYou.aspx.vb" Inherits="ZendeLia.ThankYou" %>
<asp:Content ID="Content1" ContentPlaceHolderID="CONTENT" runat="server">
    <h1>Thank You</h1>
    <p>Thank you for your enquiry. We will be in touch soon. <a href="Default.aspx">Back to Home</a></p>
</asp:Content>
