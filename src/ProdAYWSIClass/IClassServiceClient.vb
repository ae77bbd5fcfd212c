' Client for the production IIClassService contract. It turns each contract operation into a
' public method that forwards every argument, in order, to the channel ClientBase opens for the
' chosen endpoint. Constructors differ only in where the binding and address come from. The
' channel is created on first use and reused by later calls on the same instance, and it is the
' only state held. Credentials are passed on every call instead of being stored.
Option Strict On
Option Explicit On


Namespace ProdAYWSIClass
    
    ''' <summary>
    ''' Client for the production service. The namespace is ProdAYWSIClass, not the folder name
    ''' ProdEVNOVEL, and its types are distinct from the development ones even though the
    ''' operations match.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class IClassServiceClient
        Inherits System.ServiceModel.ClientBase(Of SelriVo.ProdAYWSIClass.IIClassService)
        Implements SelriVo.ProdAYWSIClass.IIClassService
        
        ''' <summary>
        ''' Uses the single IIClassService endpoint from config and throws if none or several are
        ''' defined.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a configured endpoint by name.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding settings from the named config entry but sends calls to remoteAddress
        ''' instead.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Like the string overload, with the address given as an EndpointAddress object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The caller provides binding and address directly, so no config entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Once the channel faults, this and every later call on the instance throws. Abort the
        ''' client and create a new one to continue.
        ''' </summary>
        Public Function GetRecProfileRecords(ByVal userId As String, ByVal password As String, ByVal packageId As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String Implements SelriVo.ProdAYWSIClass.IIClassService.GetRecProfileRecords
            Return MyBase.Channel.GetRecProfileRecords(userId, password, packageId, searchXML, attributesXML)
        End Function
        
        Public Function GetRecSubmittedRecords(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String Implements SelriVo.ProdAYWSIClass.IIClassService.GetRecSubmittedRecords
            Return MyBase.Channel.GetRecSubmittedRecords(userID, password, packageID, searchXML, attributesXML)
        End Function
        
        ''' <summary>
        ''' The three Get...Records calls share one argument list, matching the three AY_ServiceName
        ''' values.
        ''' </summary>
        Public Function GetAppSubmittedRecords(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String Implements SelriVo.ProdAYWSIClass.IIClassService.GetAppSubmittedRecords
            Return MyBase.Channel.GetAppSubmittedRecords(userID, password, packageID, searchXML, attributesXML)
        End Function
        
        ''' <summary>
        ''' Has no documentTemplate argument, unlike the other two image batch calls. applicantIds
        ''' is a single String, not a list.
        ''' </summary>
        Public Function CreateDecisionLetterImagesBatch(ByVal userId As String, ByVal password As String, ByVal packageId As Integer, ByVal applicantIds As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.ProdAYWSIClass.IIClassService.CreateDecisionLetterImagesBatch
            Return MyBase.Channel.CreateDecisionLetterImagesBatch(userId, password, packageId, applicantIds, fileNamingConvention, createTiff)
        End Function
        
        ''' <summary>
        ''' CreateRecImagesBatch and CreateAppImagesBatch take identical seven-argument lists. Only
        ''' the operation invoked on the channel differs.
        ''' </summary>
        Public Function CreateRecImagesBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.ProdAYWSIClass.IIClassService.CreateRecImagesBatch
            Return MyBase.Channel.CreateRecImagesBatch(userID, password, packageID, applicantIDs, documentTemplate, fileNamingConvention, createTiff)
        End Function
        
        Public Function CreateAppCustomRecGridBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.ProdAYWSIClass.IIClassService.CreateAppCustomRecGridBatch
            Return MyBase.Channel.CreateAppCustomRecGridBatch(userID, password, packageID, applicantIDs, fileNamingConvention, createTiff)
        End Function
        
        ''' <summary>
        ''' Takes one Integer applicantID and returns a String. ProdAYWSIClassStream offers the same
        ''' arguments returning a System.IO.Stream.
        ''' </summary>
        Public Function GetApplicationPdf(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantID As Integer, ByVal documentTemplate As String, ByVal printXML As String) As String Implements SelriVo.ProdAYWSIClass.IIClassService.GetApplicationPdf
            Return MyBase.Channel.GetApplicationPdf(userID, password, packageID, applicantID, documentTemplate, printXML)
        End Function
        
        Public Function CreateAppImagesBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.ProdAYWSIClass.IIClassService.CreateAppImagesBatch
            Return MyBase.Channel.CreateAppImagesBatch(userID, password, packageID, applicantIDs, documentTemplate, fileNamingConvention, createTiff)
        End Function
        
        ''' <summary>
        ''' batchID is a String, the same type the Create...Batch calls return. No search or
        ''' template XML is needed.
        ''' </summary>
        Public Function GetImageBatchStatus(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal batchID As String) As String Implements SelriVo.ProdAYWSIClass.IIClassService.GetImageBatchStatus
            Return MyBase.Channel.GetImageBatchStatus(userID, password, packageID, batchID)
        End Function
    End Class
End Namespace
