''' <summary>
''' Fetches ejemplo.aspx from a local server, choosing the control through the c query value, and
''' checks that the body contains each case's expected text.
''' </summary>
Public Class EjemploTests

    ''' <summary>
    ''' The last case expects FormatException text in the body when p is empty.
    ''' </summary>
    <Theory>
    <InlineData("controles_cat_inc_resumen&id=3", "&nbsp;&nbsp;No hay datos para mostrar.</span>")>
    <InlineData("controles_cat_pop_unificarRepuestos&p=5", """lbl"">5<")>
    <InlineData("controles_cat_pop_unificarTemparios&p=7", """lbl"">7<")>
    <InlineData("controles_cat_pop_unificarTemparios&p=", "FormatException")>
    Public Sub ElControlMuestraLoQueDebe(ByVal c As String, ByVal esperado As String)
        Dim cuerpo = New HttpClient().GetAsync("http://127.0.0.1:8080/ejemplo.aspx?c=" & c).Result.Content.ReadAsStringAsync().Result
        Assert.Contains(esperado, cuerpo)
    End Sub

End Class
