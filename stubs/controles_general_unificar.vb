' Stand-in for the general merge control of the samm_controles project, which is not in this repository.
Namespace Global.samm_controles
    Public Class controles_general_unificar
        Inherits System.Web.UI.WebControls.Label

        Public a_int_idOrigen As Integer
        Public a_bol_OpcionEliminarOrigen As Boolean

        Public Sub s_enlazar()
            Text = "Origen " & a_int_idOrigen & If(a_bol_OpcionEliminarOrigen, ", eliminar origen", "")
        End Sub

    End Class
End Namespace
