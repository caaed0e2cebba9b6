<%@ Page Inherits="samm_componentes.ejemplo" %>
