<%@ Control CodeBehind="unificarSucursal.ascx.vb" Inherits="samm_componentes.controles_ter_pop_unificarSucursal" %>
<%@ Register TagPrefix="samm" Namespace="samm_controles" Assembly="sammcomponentes" %>
<samm:controles_general_unificar ID="uni_unificar" runat="server" />
