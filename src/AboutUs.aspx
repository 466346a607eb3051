<%@ Page Language="C#" AutoEventWireup="false" MasterPageFile="~/Master.Master" CodeBehind="AboutUs.aspx.vb" Inherits="ZendeLia.AboutUs" %>
<asp:Content ID="Content1" ContentPlaceHolderID="CONTENT" runat="server">
    <h1>About Us</h1>
    <p>ZendeLia helps businesses plan, run and support their IT.</p>
</asp:Content>
