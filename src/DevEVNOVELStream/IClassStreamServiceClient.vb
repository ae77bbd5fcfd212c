' Client proxy for the DevEVNOVELStream contract, whose one operation returns an application PDF
' as a System.IO.Stream. The constructors only select the binding and address. The method forwards
' its arguments to the ClientBase channel, which is created on first use and shared by later calls
' on the instance.
Option Strict On
Option Explicit On


Namespace DevEVNOVELStream
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class IClassStreamServiceClient
        Inherits System.ServiceModel.ClientBase(Of SelriVo.DevEVNOVELStream.IIClassStreamService)
        Implements SelriVo.DevEVNOVELStream.IIClassStreamService
        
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
        ''' The returned Stream belongs to the caller, who reads it and disposes it. If the binding
        ''' streams the transfer, closing the client before the read finishes cuts the data off.
        ''' </summary>
        Public Function GetApplicationPdfByteStream(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantID As Integer, ByVal documentTemplate As String, ByVal printXML As String) As System.IO.Stream Implements SelriVo.DevEVNOVELStream.IIClassStreamService.GetApplicationPdfByteStream
            Return MyBase.Channel.GetApplicationPdfByteStream(userID, password, packageID, applicantID, documentTemplate, printXML)
        End Function
    End Class
End Namespace
