Namespace DevEVNOVELStream
    
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="DevEVNOVELStream.IIClassStreamService"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface IIClassStreamService
        
        ''' <summary>
        ''' This is the same as AYWSIClassStream but bound through the DevEVNOVELStream endpoint.
        ''' The returned Stream belongs to the caller, who must close it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassStreamService/GetApplicationPdfByteStream", ReplyAction:="http://tempuri.org/IIClassStreamService/GetApplicationPdfByteStreamResponse")>  _
        Function GetApplicationPdfByteStream(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantID As Integer, ByVal documentTemplate As String, ByVal printXML As String) As System.IO.Stream
    End Interface
End Namespace
