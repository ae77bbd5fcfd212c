' Declares the same nine-operation WCF contract as AYWSIClass.IIClassService, with identical
' Action values and parameter names, so both send the same messages but go through different
' endpoint configurations. The two interfaces are separate types, so code written against one
' cannot accept the other without a wrapper or a change of type. Each call passes credentials as
' message parameters and gets back a single String.
Namespace DevEVNOVEL
    
    ''' <summary>
    ''' WCF resolves this ConfigurationName against the client endpoint configuration, so a
    ''' DevEVNOVEL endpoint entry must name DevEVNOVEL.IIClassService as its contract, separate from
    ''' the AYWSIClass entry.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="DevEVNOVEL.IIClassService"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface IIClassService
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/GetRecProfileRecords", ReplyAction:="http://tempuri.org/IIClassService/GetRecProfileRecordsResponse")>  _
        Function GetRecProfileRecords(ByVal userId As String, ByVal password As String, ByVal packageId As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/GetRecSubmittedRecords", ReplyAction:="http://tempuri.org/IIClassService/GetRecSubmittedRecordsResponse")>  _
        Function GetRecSubmittedRecords(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/GetAppSubmittedRecords", ReplyAction:="http://tempuri.org/IIClassService/GetAppSubmittedRecordsResponse")>  _
        Function GetAppSubmittedRecords(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String
        
        ''' <summary>
        ''' CreateDecisionLetterImagesBatch and CreateAppCustomRecGridBatch take no
        ''' documentTemplate, while CreateRecImagesBatch and CreateAppImagesBatch do. Keep each
        ''' argument list in this order, because calls bind positionally and several neighbouring
        ''' parameters are all Strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/CreateDecisionLetterImagesBatch", ReplyAction:="http://tempuri.org/IIClassService/CreateDecisionLetterImagesBatchResponse")>  _
        Function CreateDecisionLetterImagesBatch(ByVal userId As String, ByVal password As String, ByVal packageId As Integer, ByVal applicantIds As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/CreateRecImagesBatch", ReplyAction:="http://tempuri.org/IIClassService/CreateRecImagesBatchResponse")>  _
        Function CreateRecImagesBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/CreateAppCustomRecGridBatch", ReplyAction:="http://tempuri.org/IIClassService/CreateAppCustomRecGridBatchResponse")>  _
        Function CreateAppCustomRecGridBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String
        
        ''' <summary>
        ''' GetApplicationPdf returns its result as a String in one reply. The stream contracts
        ''' declare the same parameters but return a System.IO.Stream.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/GetApplicationPdf", ReplyAction:="http://tempuri.org/IIClassService/GetApplicationPdfResponse")>  _
        Function GetApplicationPdf(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantID As Integer, ByVal documentTemplate As String, ByVal printXML As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/CreateAppImagesBatch", ReplyAction:="http://tempuri.org/IIClassService/CreateAppImagesBatchResponse")>  _
        Function CreateAppImagesBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String
        
        ''' <summary>
        ''' GetImageBatchStatus takes the batch identifier as a String and no applicant IDs, and the
        ''' contract does not tie it to any other operation's return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/GetImageBatchStatus", ReplyAction:="http://tempuri.org/IIClassService/GetImageBatchStatusResponse")>  _
        Function GetImageBatchStatus(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal batchID As String) As String
    End Interface
End Namespace
