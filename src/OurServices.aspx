<%@ Page Language="C#" AutoEventWireup="false" MasterPageFile="~/Master.Master" CodeBehind="OurServices.aspx.vb" Inherits="ZendeLia.OurServices" %>
<asp:Content ID="Content1" ContentPlaceHolderID="CONTENT" runat="server">
    <h1>Our Services</h1>
    <p>We offer <a href="ManagedServices.aspx">Managed Services</a>, <a href="Networking.aspx">Networking</a> and <a href="UnifiedCommunications.aspx">Unified Communications</a>.</p>
</asp:Content>
