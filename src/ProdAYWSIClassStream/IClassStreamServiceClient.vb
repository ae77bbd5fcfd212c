' Client proxy for the production stream contract, which has a single operation: an application
' PDF returned as a System.IO.Stream. Constructors choose the endpoint source. The method passes
' all six arguments, unchanged, to the channel ClientBase opens on first use.
Option Strict On
Option Explicit On


Namespace ProdAYWSIClassStream
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class IClassStreamServiceClient
        Inherits System.ServiceModel.ClientBase(Of SelriVo.ProdAYWSIClassStream.IIClassStreamService)
        Implements SelriVo.ProdAYWSIClassStream.IIClassStreamService
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The caller must read and dispose the returned Stream. With a streamed binding the client
        ''' has to stay open until that read completes.
        ''' </summary>
        Public Function GetApplicationPdfByteStream(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantID As Integer, ByVal documentTemplate As String, ByVal printXML As String) As System.IO.Stream Implements SelriVo.ProdAYWSIClassStream.IIClassStreamService.GetApplicationPdfByteStream
            Return MyBase.Channel.GetApplicationPdfByteStream(userID, password, packageID, applicantID, documentTemplate, printXML)
        End Function
    End Class
End Namespace
