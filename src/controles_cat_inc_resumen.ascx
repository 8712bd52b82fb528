<%@ Control Language="vb" Inherits="samm_componentes.controles_cat_inc_resumen" %>
