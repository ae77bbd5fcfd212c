' Presents the AYWSIClass service contract as an ordinary class. Each public method hands its
' arguments, unchanged and in order, to the channel that System.ServiceModel.ClientBase builds
' from the chosen endpoint, and returns that call's String reply. The constructors decide only
' where the endpoint's binding and address come from. The channel is opened on first use and
' reused by every later call on the same instance. Nothing else is stored: user ID and password
' travel as parameters on each call, beside the record queries, batch image requests, single PDF
' request and batch status call.
Option Strict On
Option Explicit On


Namespace AYWSIClass
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class IClassServiceClient
        Inherits System.ServiceModel.ClientBase(Of SelriVo.AYWSIClass.IIClassService)
        Implements SelriVo.AYWSIClass.IIClassService
        
        ''' <summary>
        ''' Reads the one endpoint configured for IIClassService in the application config.
        ''' ClientBase throws if the config has no such endpoint, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks one endpoint by its config name, which is needed when the config lists several
        ''' endpoints for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding from config but overrides its address with
        ''' remoteAddress, so the same binding settings can target another host.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works without any config file, since the caller supplies both the binding and the
        ''' address in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' If an earlier call has faulted the channel, this call and every later one on the
        ''' instance fail as well. The client must then be aborted and a new instance created.
        ''' </summary>
        Public Function GetRecProfileRecords(ByVal userId As String, ByVal password As String, ByVal packageId As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String Implements SelriVo.AYWSIClass.IIClassService.GetRecProfileRecords
            Return MyBase.Channel.GetRecProfileRecords(userId, password, packageId, searchXML, attributesXML)
        End Function
        
        Public Function GetRecSubmittedRecords(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String Implements SelriVo.AYWSIClass.IIClassService.GetRecSubmittedRecords
            Return MyBase.Channel.GetRecSubmittedRecords(userID, password, packageID, searchXML, attributesXML)
        End Function
        
        Public Function GetAppSubmittedRecords(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String Implements SelriVo.AYWSIClass.IIClassService.GetAppSubmittedRecords
            Return MyBase.Channel.GetAppSubmittedRecords(userID, password, packageID, searchXML, attributesXML)
        End Function
        
        ''' <summary>
        ''' Unlike CreateRecImagesBatch and CreateAppImagesBatch, it takes no documentTemplate.
        ''' applicantIds is a single String, so several applicants must be packed into it in
        ''' whatever form the service accepts.
        ''' </summary>
        Public Function CreateDecisionLetterImagesBatch(ByVal userId As String, ByVal password As String, ByVal packageId As Integer, ByVal applicantIds As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.AYWSIClass.IIClassService.CreateDecisionLetterImagesBatch
            Return MyBase.Channel.CreateDecisionLetterImagesBatch(userId, password, packageId, applicantIds, fileNamingConvention, createTiff)
        End Function
        
        Public Function CreateRecImagesBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.AYWSIClass.IIClassService.CreateRecImagesBatch
            Return MyBase.Channel.CreateRecImagesBatch(userID, password, packageID, applicantIDs, documentTemplate, fileNamingConvention, createTiff)
        End Function
        
        Public Function CreateAppCustomRecGridBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.AYWSIClass.IIClassService.CreateAppCustomRecGridBatch
            Return MyBase.Channel.CreateAppCustomRecGridBatch(userID, password, packageID, applicantIDs, fileNamingConvention, createTiff)
        End Function
        
        ''' <summary>
        ''' Takes one Integer applicantID rather than a string of IDs. The stream clients offer the
        ''' same six arguments but return a System.IO.Stream instead of a String.
        ''' </summary>
        Public Function GetApplicationPdf(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantID As Integer, ByVal documentTemplate As String, ByVal printXML As String) As String Implements SelriVo.AYWSIClass.IIClassService.GetApplicationPdf
            Return MyBase.Channel.GetApplicationPdf(userID, password, packageID, applicantID, documentTemplate, printXML)
        End Function
        
        Public Function CreateAppImagesBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.AYWSIClass.IIClassService.CreateAppImagesBatch
            Return MyBase.Channel.CreateAppImagesBatch(userID, password, packageID, applicantIDs, documentTemplate, fileNamingConvention, createTiff)
        End Function
        
        ''' <summary>
        ''' Needs only four arguments: credentials, packageID and the batch identifier, which is a
        ''' String like the values the Create...Batch calls return.
        ''' </summary>
        Public Function GetImageBatchStatus(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal batchID As String) As String Implements SelriVo.AYWSIClass.IIClassService.GetImageBatchStatus
            Return MyBase.Channel.GetImageBatchStatus(userID, password, packageID, batchID)
        End Function
    End Class
End Namespace
