Namespace AYWSIClassStream
    
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="AYWSIClassStream.IIClassStreamService"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface IIClassStreamService
        
        ''' <summary>
        ''' The caller owns the returned Stream and must read and close it. With a streamed binding
        ''' the connection stays busy until the stream is closed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassStreamService/GetApplicationPdfByteStream", ReplyAction:="http://tempuri.org/IIClassStreamService/GetApplicationPdfByteStreamResponse")>  _
        Function GetApplicationPdfByteStream(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantID As Integer, ByVal documentTemplate As String, ByVal printXML As String) As System.IO.Stream
    End Interface
End Namespace
