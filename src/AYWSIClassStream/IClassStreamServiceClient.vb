' Client proxy for the AYWSIClassStream contract, which carries a single operation: the
' application PDF, delivered as a System.IO.Stream rather than a String. The constructors choose
' the endpoint as in any ClientBase subclass. The one method forwards all six arguments to the
' channel, which is opened on first use.
Option Strict On
Option Explicit On


Namespace AYWSIClassStream
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class IClassStreamServiceClient
        Inherits System.ServiceModel.ClientBase(Of SelriVo.AYWSIClassStream.IIClassStreamService)
        Implements SelriVo.AYWSIClassStream.IIClassStreamService
        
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
        ''' The caller owns the returned Stream and must read and dispose it. With a streamed
        ''' binding the bytes arrive over the open channel, so the client must stay open until
        ''' reading ends.
        ''' </summary>
        Public Function GetApplicationPdfByteStream(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantID As Integer, ByVal documentTemplate As String, ByVal printXML As String) As System.IO.Stream Implements SelriVo.AYWSIClassStream.IIClassStreamService.GetApplicationPdfByteStream
            Return MyBase.Channel.GetApplicationPdfByteStream(userID, password, packageID, applicantID, documentTemplate, printXML)
        End Function
    End Class
End Namespace
