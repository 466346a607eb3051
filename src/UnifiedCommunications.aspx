<%@ Page Language="C#" AutoEventWireup="false" MasterPageFile="~/Master.Master" CodeBehind="UnifiedCommunications.aspx.vb" Inherits="ZendeLia.UnifiedCommunications" %>
<asp:Content ID="Content1" ContentPlaceHolderID="CONTENT" runat="server">
    <h1>Unified Communications</h1>
    <p>We bring voice, video and messaging together.</p>
</asp:Content>
