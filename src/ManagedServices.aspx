<%@ Page Language="C#" AutoEventWireup="false" MasterPageFile="~/Master.Master" CodeBehind="ManagedServices.aspx.vb" Inherits="ZendeLia.ManagedServices" %>
<asp:Content ID="Content1" ContentPlaceHolderID="CONTENT" runat="server">
    <h1>Managed Services</h1>
    <p>We look after your systems so that you can look after your business.</p>
</asp:Content>
