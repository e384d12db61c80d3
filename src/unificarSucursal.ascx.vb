Imports System.Web.UI.WebControls

Partial Class controles_ter_pop_unificarSucursal
    Inherits Componente

    Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property
    Protected ReadOnly Property ApplicationInstance() As System.Web.HttpApplication
        Get
            Return Context.ApplicationInstance
        End Get
    End Property

#Region "manejadorEventos_controlesComponente"
    ''' <summary>
    ''' Base handling runs first; the parameter string then becomes the origin id for uni_unificar.
    ''' </summary>
    Public Overrides Sub s_establecerParametro(ByVal p_str As String)
        MyBase.s_establecerParametro(p_str)

        ' CInt throws if the string is not numeric.
        uni_unificar.a_int_idOrigen = CInt(p_str)
        uni_unificar.a_bol_OpcionEliminarOrigen = True

        ' Called after both properties are assigned, so s_enlazar sees the new origin id and the
        ' deletion option already set.
        uni_unificar.s_enlazar()
    End Sub
#End Region

End Class
