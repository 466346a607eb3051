<%@ Page Language="C#" AutoEventWireup="false" MasterPageFile="~/Master.Master" CodeBehind="Networking.aspx.vb" Inherits="ZendeLia.Networking" %>
<asp:Content ID="Content1" ContentPlaceHolderID="CONTENT" runat="server">
    <h1>Networking</h1>
    <p>We design, build and maintain reliable networks.</p>
</asp:Content>
