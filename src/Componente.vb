''' <summary>Base of the controls.</summary>
Public Class Componente
    Inherits System.Web.UI.UserControl

    ''' <summary>
    ''' Last value passed to s_establecerParametro, readable by derived controls.
    ''' </summary>
    Protected p_str_parametro As String

    Public Overridable Sub s_establecerParametro(ByVal p_str As String)
        p_str_parametro = p_str
    End Sub

    ''' <summary>
    ''' Does nothing unless overridden.
    ''' </summary>
    Public Overridable Sub s_enlazar(ByVal P_int_idCatalogo As Integer)
    End Sub

End Class
