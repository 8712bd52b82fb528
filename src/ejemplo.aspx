<%@ Page Language="vb" %>
<script runat="server">
    Sub Page_Load()
        Dim c As samm_componentes.Componente = LoadControl(Request("c") & ".ascx")
        Controls.Add(c)
        c.s_establecerParametro(Request("p"))
        c.s_enlazar(CInt(Request("id")))
    End Sub
</script>
