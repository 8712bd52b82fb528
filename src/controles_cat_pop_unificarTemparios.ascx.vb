' Sets the child unify control's origin id from the parsed parameter before rebinding it;
' non-integer text throws.
Partial Class controles_cat_pop_unificarTemparios
    Inherits Componente

    Public Overrides Sub s_establecerParametro(ByVal p_str As String)
        MyBase.s_establecerParametro(p_str)
        uni_unificar.a_int_idOrigen = Integer.Parse(p_str)
        uni_unificar.s_enlazar()
    End Sub

End Class
