' Declares a client-side WCF contract of twenty-eight request-reply operations, each taking the
' user ID and password as its first two message parameters and returning one String. Most
' operations are scoped by a PackageID and pass their data as String parameters named DataXML,
' SearchXML or AttributesXML. The student-level calls take a StudentID instead, and three take
' nothing but credentials. Many operations share an identical parameter list, so for those the
' Action value is the only thing that tells the service which one is meant.
Namespace TestEVNOVEL
    
    ''' <summary>
    ''' Every parameter here is PascalCase (UserID, PackageID), unlike the IIClassService contracts.
    ''' These names are the request element names, so the casing must be kept as written.
    ''' TestEVNOVEL.IPublishedWS must also match an endpoint contract in the configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="TestEVNOVEL.IPublishedWS")>  _
    Public Interface IPublishedWS
        
        ''' <summary>
        ''' GetPackageFields sends only the credentials, the PackageID and one Boolean. What comes
        ''' back is a single String, with no typed result to bind to.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/GetPackageFields", ReplyAction:="http://tempuri.org/IPublishedWS/GetPackageFieldsResponse")>  _
        Function GetPackageFields(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal ImportFields As Boolean) As String
        
        ''' <summary>
        ''' GetRecords has the widest signature, ten parameters. Three independent Boolean flags and
        ''' an ActionHistoryLabel travel alongside the search strings, and because none is declared
        ''' Optional, every call must supply each of them explicitly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/GetRecords", ReplyAction:="http://tempuri.org/IPublishedWS/GetRecordsResponse")>  _
        Function GetRecords(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal SearchXML As String, ByVal AttributesXML As String, ByVal SearchParameters As String, ByVal MarkAppExported As Boolean, ByVal MarkSuppExported As Boolean, ByVal MarkPaymentExported As Boolean, ByVal ActionHistoryLabel As String) As String
        
        ''' <summary>
        ''' CreateRecords shares one parameter shape with CreateSchoolOfficials, CreateTeacherForms,
        ''' CreateCounselorForms, CreateUniqueCounselorForms, CreateUniqueTeacherForms,
        ''' CreateTeacher and CreateCounselor. Copying an Action attribute from one of them to
        ''' another would still compile but would silently send the call to a different operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/CreateRecords", ReplyAction:="http://tempuri.org/IPublishedWS/CreateRecordsResponse")>  _
        Function CreateRecords(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String
        
        ''' <summary>
        ''' UpdateRecords, UpdateSchoolOfficials, UpdateSchoolForms, UpdateUniqueSchoolForms,
        ''' UpdateCounselor and UpdateTeacher all take the same four parameters. Unlike their Create
        ''' counterparts, they carry no ExecuteBusinessRules flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/UpdateRecords", ReplyAction:="http://tempuri.org/IPublishedWS/UpdateRecordsResponse")>  _
        Function UpdateRecords(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/CreateSchoolOfficials", ReplyAction:="http://tempuri.org/IPublishedWS/CreateSchoolOfficialsResponse")>  _
        Function CreateSchoolOfficials(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/CreateTeacherForms", ReplyAction:="http://tempuri.org/IPublishedWS/CreateTeacherFormsResponse")>  _
        Function CreateTeacherForms(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/CreateCounselorForms", ReplyAction:="http://tempuri.org/IPublishedWS/CreateCounselorFormsResponse")>  _
        Function CreateCounselorForms(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String
        
        ''' <summary>
        ''' UpdateSchoolOfficials targets records only through PackageID and the content of DataXML.
        ''' There is no separate ID parameter, as there is in UpdateApplicant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/UpdateSchoolOfficials", ReplyAction:="http://tempuri.org/IPublishedWS/UpdateSchoolOfficialsResponse")>  _
        Function UpdateSchoolOfficials(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/UpdateSchoolForms", ReplyAction:="http://tempuri.org/IPublishedWS/UpdateSchoolFormsResponse")>  _
        Function UpdateSchoolForms(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String
        
        ''' <summary>
        ''' GetPrintedRecords takes SearchXML and SearchParameters as GetRecords does, but it has no
        ''' AttributesXML and none of GetRecords' Boolean flags or label. A GetRecords argument list
        ''' therefore does not fit this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/GetPrintedRecords", ReplyAction:="http://tempuri.org/IPublishedWS/GetPrintedRecordsResponse")>  _
        Function GetPrintedRecords(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal SearchXML As String, ByVal SearchParameters As String) As String
        
        ''' <summary>
        ''' GetStatus, GetCollegesList and AddCollegeToList identify a student by StudentID and
        ''' carry no PackageID, so the contract does not scope these calls to a package.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/GetStatus", ReplyAction:="http://tempuri.org/IPublishedWS/GetStatusResponse")>  _
        Function GetStatus(ByVal UserID As String, ByVal Password As String, ByVal StudentID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/GetCollegesList", ReplyAction:="http://tempuri.org/IPublishedWS/GetCollegesListResponse")>  _
        Function GetCollegesList(ByVal UserID As String, ByVal Password As String, ByVal StudentID As Integer) As String
        
        ''' <summary>
        ''' GetAllMembers, GetAllowedPackages and GetAllowedMethods send nothing but the
        ''' credentials. Any filtering of the returned String is done by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/GetAllMembers", ReplyAction:="http://tempuri.org/IPublishedWS/GetAllMembersResponse")>  _
        Function GetAllMembers(ByVal UserID As String, ByVal Password As String) As String
        
        ''' <summary>
        ''' CollegeIDs is an Integer array and the only array parameter in these contracts. WCF
        ''' serializes its elements in order, so one call carries several IDs for the single
        ''' StudentID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/AddCollegeToList", ReplyAction:="http://tempuri.org/IPublishedWS/AddCollegeToListResponse")>  _
        Function AddCollegeToList(ByVal UserID As String, ByVal Password As String, ByVal StudentID As Integer, ByVal CollegeIDs() As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/GetAllowedPackages", ReplyAction:="http://tempuri.org/IPublishedWS/GetAllowedPackagesResponse")>  _
        Function GetAllowedPackages(ByVal UserID As String, ByVal Password As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/GetAllowedMethods", ReplyAction:="http://tempuri.org/IPublishedWS/GetAllowedMethodsResponse")>  _
        Function GetAllowedMethods(ByVal UserID As String, ByVal Password As String) As String
        
        ''' <summary>
        ''' SubmitRecords and SubmitUniqueRecords have identical signatures. As with the Create and
        ''' Update groups, only the Action keeps them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/SubmitRecords", ReplyAction:="http://tempuri.org/IPublishedWS/SubmitRecordsResponse")>  _
        Function SubmitRecords(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String
        
        ''' <summary>
        ''' CreateApplicant is the one Create operation that takes IgnoreErrors in place of
        ''' ExecuteBusinessRules. A call copied from another Create operation still compiles, but
        ''' its final Boolean then means something different to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/CreateApplicant", ReplyAction:="http://tempuri.org/IPublishedWS/CreateApplicantResponse")>  _
        Function CreateApplicant(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal IgnoreErrors As Boolean) As String
        
        ''' <summary>
        ''' UpdateApplicant takes both PackageID and a student ID, spelled StudentId rather than
        ''' StudentID as in GetStatus. The element name follows this spelling, so it must stay as
        ''' written even though VB itself ignores the case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/UpdateApplicant", ReplyAction:="http://tempuri.org/IPublishedWS/UpdateApplicantResponse")>  _
        Function UpdateApplicant(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal StudentId As Integer, ByVal DataXML As String) As String
        
        ''' <summary>
        ''' UnAssignSchoolOfficial has no PackageID or StudentID, so apart from the credentials,
        ''' DataXML is the only thing that can tell the service what the call targets.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/UnAssignSchoolOfficial", ReplyAction:="http://tempuri.org/IPublishedWS/UnAssignSchoolOfficialResponse")>  _
        Function UnAssignSchoolOfficial(ByVal UserID As String, ByVal Password As String, ByVal DataXML As String) As String
        
        ''' <summary>
        ''' The Unique counselor and teacher operations have exactly the same parameters as
        ''' CreateCounselorForms and CreateTeacherForms. Their different Action values are the whole
        ''' distinction on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/CreateUniqueCounselorForms", ReplyAction:="http://tempuri.org/IPublishedWS/CreateUniqueCounselorFormsResponse")>  _
        Function CreateUniqueCounselorForms(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/CreateUniqueTeacherForms", ReplyAction:="http://tempuri.org/IPublishedWS/CreateUniqueTeacherFormsResponse")>  _
        Function CreateUniqueTeacherForms(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String
        
        ''' <summary>
        ''' UpdateUniqueSchoolForms matches UpdateSchoolForms parameter for parameter, so only the
        ''' Action decides which of the two operations the service runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/UpdateUniqueSchoolForms", ReplyAction:="http://tempuri.org/IPublishedWS/UpdateUniqueSchoolFormsResponse")>  _
        Function UpdateUniqueSchoolForms(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/SubmitUniqueRecords", ReplyAction:="http://tempuri.org/IPublishedWS/SubmitUniqueRecordsResponse")>  _
        Function SubmitUniqueRecords(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String
        
        ''' <summary>
        ''' CreateTeacher and CreateCounselor have the same shape as CreateTeacherForms and
        ''' CreateCounselorForms. Mixing up the similar names still compiles but reaches a different
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/CreateTeacher", ReplyAction:="http://tempuri.org/IPublishedWS/CreateTeacherResponse")>  _
        Function CreateTeacher(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/CreateCounselor", ReplyAction:="http://tempuri.org/IPublishedWS/CreateCounselorResponse")>  _
        Function CreateCounselor(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String, ByVal ExecuteBusinessRules As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/UpdateCounselor", ReplyAction:="http://tempuri.org/IPublishedWS/UpdateCounselorResponse")>  _
        Function UpdateCounselor(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String
        
        ''' <summary>
        ''' UpdateTeacher and UpdateCounselor mirror CreateTeacher and CreateCounselor but drop
        ''' ExecuteBusinessRules, so an update call has no way to pass that flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IPublishedWS/UpdateTeacher", ReplyAction:="http://tempuri.org/IPublishedWS/UpdateTeacherResponse")>  _
        Function UpdateTeacher(ByVal UserID As String, ByVal Password As String, ByVal PackageID As Integer, ByVal DataXML As String) As String
        
    End Interface
    
End Namespace
