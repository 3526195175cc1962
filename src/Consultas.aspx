<%@ Page Language="vb" AutoEventWireup="false" CodeBehind="Consultas.aspx.vb" Inherits="Consultas" MasterPageFile="~/Site.Master" %>
<asp:Content ContentPlaceHolderID="MainContent" runat="server">
<asp:Label ID="Label8" runat="server" Text="Fecha" />
<asp:Label ID="Label10" runat="server" Text="desde:" />
<asp:TextBox ID="TextBox5" runat="server" />
<asp:Label ID="Label11" runat="server" Text="hasta:" />
<asp:TextBox ID="TextBox6" runat="server" /><br/>
<asp:Label ID="Label9" runat="server" Text="Índices" />
<asp:Label ID="Label2" runat="server" Text="Área:" />
<asp:DropDownList ID="DropDownList1" runat="server"><asp:ListItem /><asp:ListItem>Contabilidad</asp:ListItem><asp:ListItem>Jurídico</asp:ListItem></asp:DropDownList>
<asp:Label ID="Label3" runat="server" Text="Tipo:" />
<asp:DropDownList ID="DropDownList2" runat="server"><asp:ListItem /><asp:ListItem>Contrato</asp:ListItem><asp:ListItem>Factura</asp:ListItem></asp:DropDownList>
<asp:Label ID="Label12" runat="server" Text="Estatus:" />
<asp:DropDownList ID="DropDownList3" runat="server"><asp:ListItem /><asp:ListItem>Vigente</asp:ListItem><asp:ListItem>Archivado</asp:ListItem></asp:DropDownList><br/>
<asp:Label ID="Label4" runat="server" Text="Folio:" />
<asp:TextBox ID="TextBox2" runat="server" />
<asp:Label ID="Label7" runat="server" Text="Nombre:" />
<asp:TextBox ID="TextBox4" runat="server" /><br/>
<asp:Label ID="Label5" runat="server" Text="Asunto:" />
<asp:TextBox ID="TextBox1" runat="server" />
<asp:Label ID="Label6" runat="server" Text="Remitente:" />
<asp:TextBox ID="TextBox3" runat="server" />
<asp:Button ID="Button1" runat="server" Text="Buscar" />
<asp:GridView ID="GridView1" runat="server" DataSourceID="SqlDataSource1" EmptyDataText="Sin documentos." />
<asp:SqlDataSource ID="SqlDataSource1" runat="server" ProviderName="System.Data.Odbc" ConnectionString="Driver={MariaDB Unicode};Database=documentos;Uid=documentos;Pwd=documentos" CancelSelectOnNullParameter="false"
SelectCommand="SELECT * FROM documentos WHERE fecha BETWEEN IFNULL(?, fecha) AND IFNULL(?, fecha) AND area = IFNULL(?, area) AND tipo = IFNULL(?, tipo) AND estatus = IFNULL(?, estatus) AND folio = IFNULL(?, folio) AND nombre = IFNULL(?, nombre) AND asunto = IFNULL(?, asunto) AND remitente = IFNULL(?, remitente)">
<SelectParameters>
<asp:ControlParameter Name="desde" ControlID="TextBox5" />
<asp:ControlParameter Name="hasta" ControlID="TextBox6" />
<asp:ControlParameter Name="area" ControlID="DropDownList1" />
<asp:ControlParameter Name="tipo" ControlID="DropDownList2" />
<asp:ControlParameter Name="estatus" ControlID="DropDownList3" />
<asp:ControlParameter Name="folio" ControlID="TextBox2" />
<asp:ControlParameter Name="nombre" ControlID="TextBox4" />
<asp:ControlParameter Name="asunto" ControlID="TextBox1" />
<asp:ControlParameter Name="remitente" ControlID="TextBox3" />
</SelectParameters>
</asp:SqlDataSource>
<asp:Button ID="Button2" runat="server" Text="Registrar índices" PostBackUrl="~/GestionaIndices.aspx" />
</asp:Content>
