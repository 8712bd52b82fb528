' Stand-in for the unify control of samm_controles, another assembly of the application.
Public Class controles_general_unificar
    Inherits System.Web.UI.UserControl

    Public a_int_idOrigen As Integer

    Public Sub s_enlazar()
        Controls.Add(New System.Web.UI.LiteralControl("<span class=""lbl"">" & a_int_idOrigen & "</span>"))
    End Sub

End Class
