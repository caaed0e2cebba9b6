' Stand-in for the application's samm_controles assembly.
Namespace Global.samm_controles
    Public Class controles_general_archivos
        Inherits System.Web.UI.WebControls.BulletedList

        Public a_int_id As Integer
        Public a_str_tabla As String

        Public Overrides Sub DataBind()
            Dim l_dir As New System.IO.DirectoryInfo(Page.MapPath("~/archivos/" & a_str_tabla & "/" & a_int_id))
            DataTextField = "Name"
            If l_dir.Exists Then DataSource = l_dir.GetFiles()
            MyBase.DataBind()
        End Sub
    End Class
End Namespace
