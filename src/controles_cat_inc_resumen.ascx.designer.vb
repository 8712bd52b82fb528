Option Strict On
Option Explicit On


Partial Public Class controles_cat_inc_resumen
End Class
