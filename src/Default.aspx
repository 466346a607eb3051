<%@ Page Language="C#" AutoEventWireup="false" MasterPageFile="~/Master.Master" CodeBehind="Default.aspx.vb" Inherits="ZendeLia._Default" %>
<asp:Content ID="Content1" ContentPlaceHolderID="CONTENT" runat="server">
    <h1>Home</h1>
    <p>Welcome to ZendeLia, your partner for IT services.</p>
</asp:Content>
