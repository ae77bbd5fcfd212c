' Wraps the DevEVNOVEL service contract in a ClientBase subclass, with the same operation set and
' argument lists as the AYWSIClass client. Its interface type is separate, so one proxy cannot
' stand in for the other. Every method passes its arguments straight to the channel, which
' ClientBase creates on the first call and keeps for the life of the instance. Endpoint selection
' happens only in the constructors, and credentials are sent afresh on every call, so no other
' state is held between calls.
Option Strict On
Option Explicit On


Namespace DevEVNOVEL
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class IClassServiceClient
        Inherits System.ServiceModel.ClientBase(Of SelriVo.DevEVNOVEL.IIClassService)
        Implements SelriVo.DevEVNOVEL.IIClassService
        
        ''' <summary>
        ''' Needs exactly one endpoint for the DevEVNOVEL IIClassService contract in config; zero or
        ''' several make ClientBase throw.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Chooses among several configured endpoints by name.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string address replaces the one in the named config entry, while the binding still
        ''' comes from config.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress, which can also carry identity
        ''' and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, with no config lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The three Get...Records calls share this five-argument shape, and their names match the
        ''' AY_ServiceName enum values.
        ''' </summary>
        Public Function GetRecProfileRecords(ByVal userId As String, ByVal password As String, ByVal packageId As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String Implements SelriVo.DevEVNOVEL.IIClassService.GetRecProfileRecords
            Return MyBase.Channel.GetRecProfileRecords(userId, password, packageId, searchXML, attributesXML)
        End Function
        
        Public Function GetRecSubmittedRecords(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String Implements SelriVo.DevEVNOVEL.IIClassService.GetRecSubmittedRecords
            Return MyBase.Channel.GetRecSubmittedRecords(userID, password, packageID, searchXML, attributesXML)
        End Function
        
        Public Function GetAppSubmittedRecords(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String Implements SelriVo.DevEVNOVEL.IIClassService.GetAppSubmittedRecords
            Return MyBase.Channel.GetAppSubmittedRecords(userID, password, packageID, searchXML, attributesXML)
        End Function
        
        ''' <summary>
        ''' The only batch call here without a documentTemplate. All applicants go in the one
        ''' applicantIds string.
        ''' </summary>
        Public Function CreateDecisionLetterImagesBatch(ByVal userId As String, ByVal password As String, ByVal packageId As Integer, ByVal applicantIds As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.DevEVNOVEL.IIClassService.CreateDecisionLetterImagesBatch
            Return MyBase.Channel.CreateDecisionLetterImagesBatch(userId, password, packageId, applicantIds, fileNamingConvention, createTiff)
        End Function
        
        ''' <summary>
        ''' Argument order is credentials, packageID, applicantIDs, documentTemplate,
        ''' fileNamingConvention, createTiff. Two adjacent strings can be swapped at a call site
        ''' without a compile error.
        ''' </summary>
        Public Function CreateRecImagesBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.DevEVNOVEL.IIClassService.CreateRecImagesBatch
            Return MyBase.Channel.CreateRecImagesBatch(userID, password, packageID, applicantIDs, documentTemplate, fileNamingConvention, createTiff)
        End Function
        
        Public Function CreateAppCustomRecGridBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.DevEVNOVEL.IIClassService.CreateAppCustomRecGridBatch
            Return MyBase.Channel.CreateAppCustomRecGridBatch(userID, password, packageID, applicantIDs, fileNamingConvention, createTiff)
        End Function
        
        ''' <summary>
        ''' Returns the PDF result as a String for a single Integer applicantID. The stream clients
        ''' return the same request as a System.IO.Stream.
        ''' </summary>
        Public Function GetApplicationPdf(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantID As Integer, ByVal documentTemplate As String, ByVal printXML As String) As String Implements SelriVo.DevEVNOVEL.IIClassService.GetApplicationPdf
            Return MyBase.Channel.GetApplicationPdf(userID, password, packageID, applicantID, documentTemplate, printXML)
        End Function
        
        Public Function CreateAppImagesBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.DevEVNOVEL.IIClassService.CreateAppImagesBatch
            Return MyBase.Channel.CreateAppImagesBatch(userID, password, packageID, applicantIDs, documentTemplate, fileNamingConvention, createTiff)
        End Function
        
        ''' <summary>
        ''' Takes the batch identifier as a String, the type the Create...Batch calls return.
        ''' </summary>
        Public Function GetImageBatchStatus(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal batchID As String) As String Implements SelriVo.DevEVNOVEL.IIClassService.GetImageBatchStatus
            Return MyBase.Channel.GetImageBatchStatus(userID, password, packageID, batchID)
        End Function
    End Class
End Namespace
