' Declares a third copy of the nine-operation IIClassService contract, with the same Action values
' and parameter lists as AYWSIClass.IIClassService and DevEVNOVEL.IIClassService. The three
' therefore send identical messages and differ only in which configured endpoint they use. Keep
' the three copies in step: a parameter renamed in one of them changes the request elements for
' that endpoint alone.
Namespace ProdAYWSIClass
    
    ''' <summary>
    ''' These attributes are listed in a different order than in the other IIClassService contracts,
    ''' which has no effect. Only the ConfigurationName value has to match the endpoint
    ''' configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ProdAYWSIClass.IIClassService")>  _
    Public Interface IIClassService
        
        ''' <summary>
        ''' As in the other copies, this operation and CreateDecisionLetterImagesBatch spell userId
        ''' and packageId in mixed case. Parameter names become XML element names, so changing them
        ''' to match the other operations' spelling would change the request.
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
        ''' createTiff is the last parameter of every batch-creating operation and is sent as its
        ''' own Boolean element. The contract gives it no default, so each call has to set it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/CreateRecImagesBatch", ReplyAction:="http://tempuri.org/IIClassService/CreateRecImagesBatchResponse")>  _
        Function CreateRecImagesBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/CreateAppCustomRecGridBatch", ReplyAction:="http://tempuri.org/IIClassService/CreateAppCustomRecGridBatchResponse")>  _
        Function CreateAppCustomRecGridBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String
        
        ''' <summary>
        ''' printXML and documentTemplate are plain Strings. The contract does not check their
        ''' content, so whatever text the caller supplies is passed to the service as is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/GetApplicationPdf", ReplyAction:="http://tempuri.org/IIClassService/GetApplicationPdfResponse")>  _
        Function GetApplicationPdf(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantID As Integer, ByVal documentTemplate As String, ByVal printXML As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/CreateAppImagesBatch", ReplyAction:="http://tempuri.org/IIClassService/CreateAppImagesBatchResponse")>  _
        Function CreateAppImagesBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IIClassService/GetImageBatchStatus", ReplyAction:="http://tempuri.org/IIClassService/GetImageBatchStatusResponse")>  _
        Function GetImageBatchStatus(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal batchID As String) As String
    End Interface
End Namespace
