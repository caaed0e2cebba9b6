Option Strict On
Option Explicit On


Partial Public Class controles_cat_inc_archivos

    '''<summary>
    '''Control arc_modelos.
    '''</summary>
    '''<remarks>
    '''Campo generado automáticamente.
    '''Para modificarlo, mueva la declaración del campo del archivo del diseñador al archivo de código subyacente.
    '''</remarks>
    Protected WithEvents arc_modelos As Global.samm_controles.controles_general_archivos
End Class
