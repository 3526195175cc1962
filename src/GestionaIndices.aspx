<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="GestionaIndices.aspx.vb" Inherits="GestionaIndices" MasterPageFile="~/Site.Master" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<asp:Label ID="Label10" runat="server" Text="Nombre:" />
<asp:TextBox ID="Nombretextbox" runat="server" /><br/>
<asp:Label ID="Label2" runat="server" Text="Usuario:" />
<asp:TextBox ID="usuariotextbox" runat="server" /><br/>
<asp:Label ID="Label3" runat="server" Text="Contraseña:" />
<asp:TextBox ID="passwordtextbox" runat="server" TextMode="Password" /><br/>
<asp:Label ID="Label4" runat="server" Text="Correo:" />
<asp:TextBox ID="emailtextbox" runat="server" /><br/>
<asp:Label ID="Label5" runat="server" Text="Área:" />
<asp:DropDownList ID="areacomboBox" runat="server">
    <asp:ListItem>Contabilidad</asp:ListItem>
    <asp:ListItem>Jurídico</asp:ListItem>
</asp:DropDownList><br/>
<asp:Label ID="Label6" runat="server" Text="Perfil:" />
<asp:DropDownList ID="perfiltextbox" runat="server">
    <asp:ListItem>Captura</asp:ListItem>
    <asp:ListItem>Consulta</asp:ListItem>
</asp:DropDownList><br/>
<asp:Label ID="Label7" runat="server" Text="Folio:" />
<asp:TextBox ID="TextBox1" runat="server" /><br/>
<asp:Label ID="Label8" runat="server" Text="Asunto:" />
<asp:TextBox ID="TextBox2" runat="server" /><br/>
<asp:Label ID="Label9" runat="server" Text="Remitente:" />
<asp:TextBox ID="TextBox3" runat="server" />
</asp:Content>
