' Wraps the TestEVNOVEL IPublishedWS contract in a ClientBase subclass whose methods forward their
' arguments unchanged to one shared channel and return each reply as a String. Every call carries
' UserID and Password itself, so nothing is cached between calls, and most also take an Integer
' PackageID. The operations fall into reads (fields, records, printed records, status, college
' lists), creates that carry an ExecuteBusinessRules or IgnoreErrors flag, and updates and submits
' that send only DataXML. GetAllMembers, GetAllowedPackages and GetAllowedMethods need nothing but
' the credentials.
Option Strict On
Option Explicit On


Namespace TestEVNOVEL
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class PublishedWSClient
        Inherits System.ServiceModel.ClientBase(Of SelriVo.TestEVNOVEL.IPublishedWS)
        Implements SelriVo.TestEVNOVEL.IPublishedWS
        
        ''' <summary>
        ''' Needs exactly one IPublishedWS endpoint in config; ClientBase throws if there are none
        ''' or several.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a configured endpoint by name when several exist.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named entry's binding but overrides its address, so the same settings can
        ''' target another host.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Configures the endpoint fully in code, with no config file involved.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' ImportFields is forwarded as given. The client itself reads no package data.
        ''' </summary>
        Public Function GetPackageFields(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal ImportFields As Boolean) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.GetPackageFields
            Return MyBase.Channel.GetPackageFields(UserID, Password, PackageID, ImportFields)
        End Function
        
        ''' <summary>
        ''' The widest call here, with ten positional arguments. Three Boolean flags sit next to
        ''' each other, so swapping two at a call site still compiles but sends different values to
        ''' the service.
        ''' </summary>
        Public Function GetRecords(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal SearchXML As String, ByVal AttributesXML As String, ByVal SearchParameters As String, ByVal MarkAppExported As Boolean, ByVal MarkSuppExported As Boolean, ByVal MarkPaymentExported As Boolean, ByVal ActionHistoryLabel As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.GetRecords
            Return MyBase.Channel.GetRecords(UserID, Password, PackageID, SearchXML, AttributesXML, SearchParameters, MarkAppExported, MarkSuppExported, MarkPaymentExported, ActionHistoryLabel)
        End Function
        
        ''' <summary>
        ''' Create... calls share this shape: credentials, PackageID, DataXML and
        ''' ExecuteBusinessRules. Their Update... counterparts drop the Boolean.
        ''' </summary>
        Public Function CreateRecords(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.CreateRecords
            Return MyBase.Channel.CreateRecords(UserID, Password, PackageID, DataXML, ExecuteBusinessRules)
        End Function
        
        ''' <summary>
        ''' Takes four arguments and no flag, the same shape as UpdateSchoolOfficials,
        ''' UpdateSchoolForms, UpdateCounselor and UpdateTeacher.
        ''' </summary>
        Public Function UpdateRecords(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.UpdateRecords
            Return MyBase.Channel.UpdateRecords(UserID, Password, PackageID, DataXML)
        End Function
        
        Public Function CreateSchoolOfficials(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.CreateSchoolOfficials
            Return MyBase.Channel.CreateSchoolOfficials(UserID, Password, PackageID, DataXML, ExecuteBusinessRules)
        End Function
        
        Public Function CreateTeacherForms(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.CreateTeacherForms
            Return MyBase.Channel.CreateTeacherForms(UserID, Password, PackageID, DataXML, ExecuteBusinessRules)
        End Function
        
        Public Function CreateCounselorForms(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.CreateCounselorForms
            Return MyBase.Channel.CreateCounselorForms(UserID, Password, PackageID, DataXML, ExecuteBusinessRules)
        End Function
        
        Public Function UpdateSchoolOfficials(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.UpdateSchoolOfficials
            Return MyBase.Channel.UpdateSchoolOfficials(UserID, Password, PackageID, DataXML)
        End Function
        
        Public Function UpdateSchoolForms(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.UpdateSchoolForms
            Return MyBase.Channel.UpdateSchoolForms(UserID, Password, PackageID, DataXML)
        End Function
        
        ''' <summary>
        ''' Takes SearchParameters like GetRecords but has no AttributesXML and none of the
        ''' export-marking flags.
        ''' </summary>
        Public Function GetPrintedRecords(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal SearchXML As String, ByVal SearchParameters As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.GetPrintedRecords
            Return MyBase.Channel.GetPrintedRecords(UserID, Password, PackageID, SearchXML, SearchParameters)
        End Function
        
        ''' <summary>
        ''' Keyed by an Integer StudentID with no PackageID. GetCollegesList uses the same three
        ''' arguments.
        ''' </summary>
        Public Function GetStatus(ByVal UserID As String, ByVal Password As String, ByVal StudentID As Integer) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.GetStatus
            Return MyBase.Channel.GetStatus(UserID, Password, StudentID)
        End Function
        
        Public Function GetCollegesList(ByVal UserID As String, ByVal Password As String, ByVal StudentID As Integer) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.GetCollegesList
            Return MyBase.Channel.GetCollegesList(UserID, Password, StudentID)
        End Function
        
        ''' <summary>
        ''' Sends only the credentials.
        ''' </summary>
        Public Function GetAllMembers(ByVal UserID As String, ByVal Password As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.GetAllMembers
            Return MyBase.Channel.GetAllMembers(UserID, Password)
        End Function
        
        ''' <summary>
        ''' CollegeIDs is an Integer array passed on without any check. An empty array or Nothing
        ''' reaches the service as given.
        ''' </summary>
        Public Function AddCollegeToList(ByVal UserID As String, ByVal Password As String, ByVal StudentID As Integer, ByVal CollegeIDs() As Integer) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.AddCollegeToList
            Return MyBase.Channel.AddCollegeToList(UserID, Password, StudentID, CollegeIDs)
        End Function
        
        ''' <summary>
        ''' GetAllowedPackages and GetAllowedMethods take only credentials, so either can be called
        ''' before any package is known.
        ''' </summary>
        Public Function GetAllowedPackages(ByVal UserID As String, ByVal Password As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.GetAllowedPackages
            Return MyBase.Channel.GetAllowedPackages(UserID, Password)
        End Function
        
        Public Function GetAllowedMethods(ByVal UserID As String, ByVal Password As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.GetAllowedMethods
            Return MyBase.Channel.GetAllowedMethods(UserID, Password)
        End Function
        
        ''' <summary>
        ''' SubmitRecords and SubmitUniqueRecords take identical arguments; only the operation
        ''' invoked differs.
        ''' </summary>
        Public Function SubmitRecords(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.SubmitRecords
            Return MyBase.Channel.SubmitRecords(UserID, Password, PackageID, DataXML)
        End Function
        
        ''' <summary>
        ''' Carries an IgnoreErrors Boolean where the other creates carry ExecuteBusinessRules. Both
        ''' sit in the last position.
        ''' </summary>
        Public Function CreateApplicant(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal IgnoreErrors As Boolean) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.CreateApplicant
            Return MyBase.Channel.CreateApplicant(UserID, Password, PackageID, DataXML, IgnoreErrors)
        End Function
        
        ''' <summary>
        ''' StudentId comes between PackageID and DataXML. Both IDs are Integers, so passing them in
        ''' the wrong order still compiles.
        ''' </summary>
        Public Function UpdateApplicant(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal StudentId As Integer, ByVal DataXML As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.UpdateApplicant
            Return MyBase.Channel.UpdateApplicant(UserID, Password, PackageID, StudentId, DataXML)
        End Function
        
        ''' <summary>
        ''' The only data-carrying call without a PackageID: just credentials and DataXML.
        ''' </summary>
        Public Function UnAssignSchoolOfficial(ByVal UserID As String, ByVal Password As String, ByVal DataXML As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.UnAssignSchoolOfficial
            Return MyBase.Channel.UnAssignSchoolOfficial(UserID, Password, DataXML)
        End Function
        
        ''' <summary>
        ''' The Unique... calls match CreateCounselorForms, CreateTeacherForms, UpdateSchoolForms
        ''' and SubmitRecords argument for argument.
        ''' </summary>
        Public Function CreateUniqueCounselorForms(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.CreateUniqueCounselorForms
            Return MyBase.Channel.CreateUniqueCounselorForms(UserID, Password, PackageID, DataXML, ExecuteBusinessRules)
        End Function
        
        Public Function CreateUniqueTeacherForms(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.CreateUniqueTeacherForms
            Return MyBase.Channel.CreateUniqueTeacherForms(UserID, Password, PackageID, DataXML, ExecuteBusinessRules)
        End Function
        
        Public Function UpdateUniqueSchoolForms(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.UpdateUniqueSchoolForms
            Return MyBase.Channel.UpdateUniqueSchoolForms(UserID, Password, PackageID, DataXML)
        End Function
        
        Public Function SubmitUniqueRecords(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.SubmitUniqueRecords
            Return MyBase.Channel.SubmitUniqueRecords(UserID, Password, PackageID, DataXML)
        End Function
        
        ''' <summary>
        ''' CreateTeacher and CreateCounselor follow the five-argument create shape, with
        ''' ExecuteBusinessRules last.
        ''' </summary>
        Public Function CreateTeacher(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.CreateTeacher
            Return MyBase.Channel.CreateTeacher(UserID, Password, PackageID, DataXML, ExecuteBusinessRules)
        End Function
        
        Public Function CreateCounselor(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.CreateCounselor
            Return MyBase.Channel.CreateCounselor(UserID, Password, PackageID, DataXML, ExecuteBusinessRules)
        End Function
        
        ''' <summary>
        ''' UpdateCounselor and UpdateTeacher follow the four-argument update shape, with no Boolean
        ''' flag.
        ''' </summary>
        Public Function UpdateCounselor(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.UpdateCounselor
            Return MyBase.Channel.UpdateCounselor(UserID, Password, PackageID, DataXML)
        End Function
        
        Public Function UpdateTeacher(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String Implements SelriVo.TestEVNOVEL.IPublishedWS.UpdateTeacher
            Return MyBase.Channel.UpdateTeacher(UserID, Password, PackageID, DataXML)
        End Function
    End Class
End Namespace
