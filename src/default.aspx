<%@ Page AutoEventWireup="false" CodeBehind="default.aspx.vb" Inherits="mobile_default" %>
<style>.unilogoSoon{color:gray}</style>
<form runat="server">
<asp:LinkButton ID="lbtnObsalia" runat="server" OnClick="lbtnObsalia_Click" Text="Obsalia" />
<asp:LinkButton ID="lbtnCydeTec" runat="server" OnClick="lbtnCydeTec_Click" Text="CydeTec" />
<asp:LinkButton ID="lbtnDalvevio" runat="server" OnClick="lbtnDalvevio_Click" Text="Dalvevio" />
</form>
