''' <summary>
''' User control base whose s_enlazar hook does nothing unless a subclass overrides it.
''' </summary>
Public Class Componente
    Inherits System.Web.UI.UserControl

    Public a_int_idRegistro As Integer

    Public Overridable Sub s_enlazar(ByVal p_id As Integer)
    End Sub

End Class
