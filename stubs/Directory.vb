' Stand-in for the directory service: it knows one user, ana, password clave, Ana Torres.
Public Class Directory
    Implements ADirectorySoap

    Public Function ValidaUsuario(ByVal request As ValidaUsuarioRequest) As ValidaUsuarioResponse Implements ADirectorySoap.ValidaUsuario
        Return New ValidaUsuarioResponse With {.ValidaUsuarioResult = request.usuario = "ana" AndAlso request.password = "clave"}
    End Function

    Public Function ValidaUsuario_Web(ByVal request As ValidaUsuario_WebRequest) As ValidaUsuario_WebResponse Implements ADirectorySoap.ValidaUsuario_Web
        Return New ValidaUsuario_WebResponse With {.ValidaUsuario_WebResult = request.usuario = "ana" AndAlso request.password = "clave"}
    End Function

    Public Function ValidaUsuario_ERP(ByVal request As ValidaUsuario_ERPRequest) As ValidaUsuario_ERPResponse Implements ADirectorySoap.ValidaUsuario_ERP
        Return New ValidaUsuario_ERPResponse With {.ValidaUsuario_ERPResult = request.usuario = "ana" AndAlso request.password = "clave"}
    End Function

    Public Function ObtenerUsuario_AD(ByVal request As ObtenerUsuario_ADRequest) As ObtenerUsuario_ADResponse Implements ADirectorySoap.ObtenerUsuario_AD
        Return New ObtenerUsuario_ADResponse With {.ObtenerUsuario_ADResult = If(request.usuario = "ana", "Ana Torres", Nothing)}
    End Function
End Class
