<%@ Control Inherits="samm_componentes.controles_cat_inc_archivos" %>
<%@ Register TagPrefix="samm" Namespace="samm_controles" Assembly="sammcomponentes" %>
<samm:controles_general_archivos ID="arc_modelos" runat="server" />
