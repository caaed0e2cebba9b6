''' <summary>
''' On load, adds a control loaded from an .ascx file to the page, then binds it with the
''' query-string id.
''' </summary>
Public Class ejemplo
    Inherits System.Web.UI.Page

    Sub Page_Load()
        Dim l_control As Componente = LoadControl("controles_cat_inc_archivos.ascx")
        Controls.Add(l_control)
        l_control.s_enlazar(Request.QueryString("id"))
    End Sub

End Class
