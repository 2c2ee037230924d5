Imports System.ServiceModel

' Hosts the stand-in on localhost and checks args(0), args(1) through a channel.
Module Example
    Sub Main(args As String())
        Dim address = "http://localhost:8733/ADirectory.asmx"
        Dim host = New ServiceHost(GetType(Directory), New Uri(address))
        host.Open()
        Dim channel = New ChannelFactory(Of ADirectorySoap)(New BasicHttpBinding(), address).CreateChannel()
        Console.WriteLine(channel.ValidaUsuario(New ValidaUsuarioRequest With {.usuario = args(0), .password = args(1)}).ValidaUsuarioResult)
        host.Close()
    End Sub
End Module
