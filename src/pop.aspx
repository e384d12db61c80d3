<%@ Page CodeBehind="pop.aspx.vb" Inherits="samm_componentes.pop" %>
