' Parses the parameter as an integer origin id and sets it before rebinding the child unify
' control; non-integer text throws.
Partial Class controles_cat_pop_unificarRepuestos
    Inherits Componente

    Public Overrides Sub s_establecerParametro(ByVal p_str As String)
        MyBase.s_establecerParametro(p_str)
        uni_unificar.a_int_idOrigen = Integer.Parse(p_str)
        uni_unificar.s_enlazar()
    End Sub

End Class
