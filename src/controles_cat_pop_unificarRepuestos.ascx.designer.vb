Option Strict On
Option Explicit On


Partial Public Class controles_cat_pop_unificarRepuestos

    '''<summary>
    '''uni_unificar control.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración de campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents uni_unificar As Global.samm_controles.controles_general_unificar
End Class
