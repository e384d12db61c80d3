''' <summary>
''' User control base whose overridable parameter setter does nothing unless a derived control
''' overrides it.
''' </summary>
Public Class Componente
    Inherits System.Web.UI.UserControl

    Public Overridable Sub s_establecerParametro(ByVal p_str As String)
    End Sub

End Class
