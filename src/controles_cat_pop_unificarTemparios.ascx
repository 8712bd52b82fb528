<%@ Control Language="vb" Inherits="samm_componentes.controles_cat_pop_unificarTemparios" %>
<%@ Register TagPrefix="uc" Namespace="samm_controles" Assembly="samm_controles" %>
<uc:controles_general_unificar ID="uni_unificar" runat="server" />
