' Declares a WCF SOAP service contract with four operations and the request and response classes
' each one exchanges. Three operations take a request with usuario and password fields and return
' a response holding one Boolean. The fourth takes only usuario and returns a response holding one
' string. A caller fills a request object, invokes the matching operation through a channel built
' for this contract, and reads the single result field.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' ConfigurationName lets client configuration refer to this contract as ADirectory.ADirectorySoap
''' instead of by its .NET type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ADirectory.ADirectorySoap")>  _
Public Interface ADirectorySoap
    
    ''' <summary>
    ''' Action must match the SOAP action the service expects, while ReplyAction "*" accepts a reply
    ''' carrying any action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ValidaUsuario", ReplyAction:="*")>  _
    Function ValidaUsuario(ByVal request As ValidaUsuarioRequest) As ValidaUsuarioResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ValidaUsuario_Web", ReplyAction:="*")>  _
    Function ValidaUsuario_Web(ByVal request As ValidaUsuario_WebRequest) As ValidaUsuario_WebResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ValidaUsuario_ERP", ReplyAction:="*")>  _
    Function ValidaUsuario_ERP(ByVal request As ValidaUsuario_ERPRequest) As ValidaUsuario_ERPResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ObtenerUsuario_AD", ReplyAction:="*")>  _
    Function ObtenerUsuario_AD(ByVal request As ObtenerUsuario_ADRequest) As ObtenerUsuario_ADResponse
End Interface

Public Class ValidaUsuarioRequest
    ''' <summary>
    ''' Both fields are public and may stay Nothing, since nothing here checks them before a request
    ''' is sent.
    ''' </summary>
    Public usuario, password As String
End Class

Public Class ValidaUsuarioResponse
    Public ValidaUsuarioResult As Boolean
End Class

Public Class ValidaUsuario_WebRequest
    Public usuario, password As String
End Class

Public Class ValidaUsuario_WebResponse
    Public ValidaUsuario_WebResult As Boolean
End Class

Public Class ValidaUsuario_ERPRequest
    Public usuario, password As String
End Class

Public Class ValidaUsuario_ERPResponse
    Public ValidaUsuario_ERPResult As Boolean
End Class

Public Class ObtenerUsuario_ADRequest
    Public usuario As String
End Class

Public Class ObtenerUsuario_ADResponse
    ''' <summary>
    ''' The result is a plain string whose format this contract does not constrain.
    ''' </summary>
    Public ObtenerUsuario_ADResult As String
End Class
