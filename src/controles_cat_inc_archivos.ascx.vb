' Stores the record id and points arc_modelos at that record in cat_catalogo_equipo before binding
' it.
Imports System.Web

Partial Public Class controles_cat_inc_archivos
    Inherits samm_componentes.Componente

    Public Overrides Sub s_enlazar(ByVal p_id As Integer)
        MyBase.s_enlazar(p_id)
        Me.a_int_idRegistro = p_id
        Me.arc_modelos.a_int_id = p_id
        Me.arc_modelos.a_str_tabla = "cat_catalogo_equipo"
        ' Runs last, so arc_modelos binds using the id and table set just above.
        Me.arc_modelos.DataBind()
    End Sub

End Class
