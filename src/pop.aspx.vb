''' <summary>
''' On load, adds the unificarSucursal.ascx control to the page, then passes it the query string's
''' "id" value, which is Nothing when absent.
''' </summary>
Public Class pop
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim componente As Componente = CType(LoadControl("unificarSucursal.ascx"), Componente)
        Controls.Add(componente)
        componente.s_establecerParametro(Request.QueryString("id"))
    End Sub

End Class
