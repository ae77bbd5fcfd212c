' Declares the client-side WCF service contract for a remote service with nine synchronous
' request-reply operations, one per interface member. Every operation sends the user ID and
' password as ordinary message parameters, so no separate login call has to come first. Every
' operation takes a packageID as its third parameter. Each result comes back as a single String
' whose layout the contract leaves to the service, and the caller has to parse it.
Namespace AYWSIClass
    
    ''' <summary>
    ''' WCF looks up ConfigurationName in the client endpoint configuration, so the contract
    ''' attribute of an endpoint must read AYWSIClass.IIClassService exactly. Renaming the VB
    ''' namespace or interface does not change this value.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="AYWSIClass.IIClassService"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Interface IIClassService
        
        ''' <summary>
        ''' The service dispatches on the explicit Action, not on the VB method name, while
        ''' parameter names become the request element names. Here they are userId and packageId,
        ''' unlike the userID/packageID spelling of most other operations, and XML names are
        ''' case-sensitive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/GetRecProfileRecords", ReplyAction:="http://tempuri.org/IIClassService/GetRecProfileRecordsResponse")>  _
        Function GetRecProfileRecords(ByVal userId As String, ByVal password As String, ByVal packageId As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/GetRecSubmittedRecords", ReplyAction:="http://tempuri.org/IIClassService/GetRecSubmittedRecordsResponse")>  _
        Function GetRecSubmittedRecords(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/GetAppSubmittedRecords", ReplyAction:="http://tempuri.org/IIClassService/GetAppSubmittedRecordsResponse")>  _
        Function GetAppSubmittedRecords(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/CreateDecisionLetterImagesBatch", ReplyAction:="http://tempuri.org/IIClassService/CreateDecisionLetterImagesBatchResponse")>  _
        Function CreateDecisionLetterImagesBatch(ByVal userId As String, ByVal password As String, ByVal packageId As Integer, ByVal applicantIds As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String
        
        ''' <summary>
        ''' applicantIDs carries any number of applicants in one String whose separator format the
        ''' contract does not define, while GetApplicationPdf takes a single applicantID as an
        ''' Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/CreateRecImagesBatch", ReplyAction:="http://tempuri.org/IIClassService/CreateRecImagesBatchResponse")>  _
        Function CreateRecImagesBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/CreateAppCustomRecGridBatch", ReplyAction:="http://tempuri.org/IIClassService/CreateAppCustomRecGridBatchResponse")>  _
        Function CreateAppCustomRecGridBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/GetApplicationPdf", ReplyAction:="http://tempuri.org/IIClassService/GetApplicationPdfResponse")>  _
        Function GetApplicationPdf(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantID As Integer, ByVal documentTemplate As String, ByVal printXML As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/CreateAppImagesBatch", ReplyAction:="http://tempuri.org/IIClassService/CreateAppImagesBatchResponse")>  _
        Function CreateAppImagesBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String
        
        ''' <summary>
        ''' batchID is a plain String, and the contract does not link it to the Strings that the
        ''' batch-creating operations return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/GetImageBatchStatus", ReplyAction:="http://tempuri.org/IIClassService/GetImageBatchStatusResponse")>  _
        Function GetImageBatchStatus(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal batchID As String) As String
    End Interface
End Namespace
