' Stand-in for the remote iClass service: every reply is computed from the call's input and the
' data file iclass-data.xml. All the IIClassService contracts share one wire, so this answers the
' QA, Production and Dev clients alike. Mono passes a fault's text on only with exception detail
' included. Calls run on the service's own threads, never queued to a form's thread that waits
' for their reply.
Imports System.Globalization
Imports System.IO
Imports System.ServiceModel
Imports System.Text
Imports System.Text.RegularExpressions

<ServiceBehavior(IncludeExceptionDetailInFaults:=True, UseSynchronizationContext:=False)>
Public Class IClassStandIn
    Implements SelriVo.AYWSIClass.IIClassService, SelriVo.AYWSIClassStream.IIClassStreamService

    Private Shared ReadOnly Data As XElement = XElement.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "iclass-data.xml"))
    Private Shared ReadOnly Batches As New List(Of XElement)

    ''' <summary>
    ''' A fault whose text is &lt;error message="..."/&gt;, the form FormForTesters reads.
    ''' </summary>
    Private Shared Function Fault(ByVal message As String) As FaultException
        Return New FaultException(New XElement("error", New XAttribute("message", message)).ToString())
    End Function

    Private Shared Sub CheckUser(ByVal userId As String, ByVal password As String)
        If Not Data.Elements("account").Any(Function(a) a.@user = userId AndAlso a.@password = password) Then
            Throw Fault("Unknown user or wrong password.")
        End If
    End Sub

    Private Shared Function FieldValue(ByVal record As XElement, ByVal id As String) As String
        Dim field = record.Elements("field").FirstOrDefault(Function(f) String.Equals(f.@id, id, StringComparison.OrdinalIgnoreCase))
        Return If(field Is Nothing, "", field.Value)
    End Function

    ''' <summary>
    ''' Numbers compare as numbers, dates as dates, anything else as text regardless of case.
    ''' </summary>
    Private Shared Function Compare(ByVal a As String, ByVal b As String) As Integer
        Dim x, y As Decimal
        Dim d, e As Date
        If Decimal.TryParse(a, NumberStyles.Number, CultureInfo.InvariantCulture, x) AndAlso Decimal.TryParse(b, NumberStyles.Number, CultureInfo.InvariantCulture, y) Then
            Return x.CompareTo(y)
        End If
        If Date.TryParse(a, CultureInfo.InvariantCulture, DateTimeStyles.None, d) AndAlso Date.TryParse(b, CultureInfo.InvariantCulture, DateTimeStyles.None, e) Then
            Return d.CompareTo(e)
        End If
        Return String.Compare(a, b, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Shared Function Holds(ByVal actual As String, ByVal operation As String, ByVal expected As String) As Boolean
        expected = If(expected, "").Trim()
        Select Case If(operation, "").ToLowerInvariant()
            Case "equals" : Return Compare(actual, expected) = 0
            Case "greaterthan" : Return actual <> "" AndAlso Compare(actual, expected) > 0
            Case "lessthan" : Return actual <> "" AndAlso Compare(actual, expected) < 0
            Case "inlist" : Return expected.Split(","c).Any(Function(v) Compare(actual, v.Trim()) = 0)
            Case "notnull" : Return actual <> ""
        End Select
        Throw Fault("Unknown operator: " & operation)
    End Function

    ''' <summary>
    ''' The package's records where every search field holds, limited to those that carry
    ''' submittedField when it is given, each with the attributes asked for.
    ''' </summary>
    Private Shared Function Records(ByVal userId As String, ByVal password As String, ByVal packageId As Integer, ByVal searchXML As String, ByVal attributesXML As String, ByVal submittedField As String) As String
        CheckUser(userId, password)
        Dim found = Data.Elements("record").Where(Function(r) r.@package = CStr(packageId))
        If submittedField IsNot Nothing Then found = found.Where(Function(r) FieldValue(r, submittedField) <> "")
        If Not String.IsNullOrWhiteSpace(searchXML) Then
            For Each condition In XElement.Parse(searchXML).Elements("field")
                found = found.Where(Function(r) Holds(FieldValue(r, condition.@id), CStr(condition.Attribute("operator")), condition.@value))
            Next
        End If
        Dim asked = XElement.Parse(attributesXML).Elements("attr").ToList()
        Dim list = found.Select(Function(r) New XElement("record", asked.Select(Function(a) Attr(r, a)))).ToList()
        Return New XElement("records", New XAttribute("count", list.Count), list).ToString(SaveOptions.DisableFormatting)
    End Function

    ''' <summary>
    ''' One asked attribute of a record: its value, digits only where onlyNumbers='1'.
    ''' </summary>
    Private Shared Function Attr(ByVal record As XElement, ByVal asked As XElement) As XElement
        Dim value = FieldValue(record, asked.@id)
        If asked.@onlyNumbers = "1" Then value = Regex.Replace(value, "[^0-9]", "")
        Return New XElement("attr", New XAttribute("id", asked.@id), value)
    End Function

    Public Function GetRecProfileRecords(ByVal userId As String, ByVal password As String, ByVal packageId As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String Implements SelriVo.AYWSIClass.IIClassService.GetRecProfileRecords
        Return Records(userId, password, packageId, searchXML, attributesXML, Nothing)
    End Function

    Public Function GetRecSubmittedRecords(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String Implements SelriVo.AYWSIClass.IIClassService.GetRecSubmittedRecords
        Return Records(userID, password, packageID, searchXML, attributesXML, "recSubmittedDate")
    End Function

    Public Function GetAppSubmittedRecords(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal searchXML As String, ByVal attributesXML As String) As String Implements SelriVo.AYWSIClass.IIClassService.GetAppSubmittedRecords
        Return Records(userID, password, packageID, searchXML, attributesXML, "appSubmittedDate")
    End Function

    ''' <summary>
    ''' Remembers a new batch with what it was given, and replies with it.
    ''' </summary>
    Private Shared Function NewBatch(ByVal kind As String, ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String
        CheckUser(userID, password)
        Dim batch As XElement
        SyncLock Batches
            batch = New XElement("batch", New XAttribute("id", Batches.Count + 1), New XAttribute("status", "Queued"),
                                 New XAttribute("type", kind), New XAttribute("packageId", packageID),
                                 New XAttribute("count", If(applicantIDs, "").Split(","c).Count(Function(s) s.Trim() <> "")),
                                 New XAttribute("applicantIds", If(applicantIDs, "")),
                                 If(documentTemplate Is Nothing, Nothing, New XAttribute("template", documentTemplate)),
                                 New XAttribute("naming", If(fileNamingConvention, "")), New XAttribute("createTiff", createTiff))
            Batches.Add(batch)
        End SyncLock
        Return batch.ToString()
    End Function

    Public Function CreateAppImagesBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.AYWSIClass.IIClassService.CreateAppImagesBatch
        Return NewBatch("App", userID, password, packageID, applicantIDs, documentTemplate, fileNamingConvention, createTiff)
    End Function

    Public Function CreateRecImagesBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal documentTemplate As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.AYWSIClass.IIClassService.CreateRecImagesBatch
        Return NewBatch("Rec", userID, password, packageID, applicantIDs, documentTemplate, fileNamingConvention, createTiff)
    End Function

    Public Function CreateAppCustomRecGridBatch(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantIDs As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.AYWSIClass.IIClassService.CreateAppCustomRecGridBatch
        Return NewBatch("RecGrid", userID, password, packageID, applicantIDs, Nothing, fileNamingConvention, createTiff)
    End Function

    Public Function GetImageBatchStatus(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal batchID As String) As String Implements SelriVo.AYWSIClass.IIClassService.GetImageBatchStatus
        CheckUser(userID, password)
        Dim id As Integer
        SyncLock Batches
            If Integer.TryParse(batchID, id) AndAlso id >= 1 AndAlso id <= Batches.Count Then Return Batches(id - 1).ToString()
        End SyncLock
        Throw Fault("Unknown batch id: " & batchID)
    End Function

    Public Function CreateDecisionLetterImagesBatch(ByVal userId As String, ByVal password As String, ByVal packageId As Integer, ByVal applicantIds As String, ByVal fileNamingConvention As String, ByVal createTiff As Boolean) As String Implements SelriVo.AYWSIClass.IIClassService.CreateDecisionLetterImagesBatch
        Throw New NotImplementedException()
    End Function

    ''' <summary>
    ''' A one-page PDF naming the applicant and the template, for an applicant of the package.
    ''' </summary>
    Private Shared Function ApplicationPdf(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantID As Integer, ByVal documentTemplate As String) As Byte()
        CheckUser(userID, password)
        If Not Data.Elements("record").Any(Function(r) r.@package = CStr(packageID) AndAlso FieldValue(r, "applicantID") = CStr(applicantID)) Then
            Throw Fault("Applicant " & applicantID & " is not in package " & packageID & ".")
        End If
        Dim text = ("Applicant " & applicantID & ", template " & documentTemplate).Replace("\", "\\").Replace("(", "\(").Replace(")", "\)")
        Dim content = "BT /F1 14 Tf 72 720 Td (" & text & ") Tj ET"
        Dim objects = {"<< /Type /Catalog /Pages 2 0 R >>",
                       "<< /Type /Pages /Kids [3 0 R] /Count 1 >>",
                       "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Contents 4 0 R /Resources << /Font << /F1 5 0 R >> >> >>",
                       "<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content & vbLf & "endstream",
                       "<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica >>"}
        Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
        Dim offsets As New List(Of Integer)
        For i = 0 To objects.Length - 1
            offsets.Add(pdf.Length)
            pdf.Append(i + 1 & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
        Next
        Dim xref = pdf.Length
        pdf.Append("xref" & vbLf & "0 " & objects.Length + 1 & vbLf & "0000000000 65535 f " & vbLf)
        For Each offset In offsets
            pdf.Append(offset.ToString("D10") & " 00000 n " & vbLf)
        Next
        pdf.Append("trailer" & vbLf & "<< /Size " & objects.Length + 1 & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
        Return Encoding.ASCII.GetBytes(pdf.ToString())
    End Function

    Public Function GetApplicationPdf(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantID As Integer, ByVal documentTemplate As String, ByVal printXML As String) As String Implements SelriVo.AYWSIClass.IIClassService.GetApplicationPdf
        Dim pdf = ApplicationPdf(userID, password, packageID, applicantID, documentTemplate)
        Return New XElement("pdf", New XAttribute("applicantId", applicantID), New XElement("data", Convert.ToBase64String(pdf))).ToString()
    End Function

    Public Function GetApplicationPdfByteStream(ByVal userID As String, ByVal password As String, ByVal packageID As Integer, ByVal applicantID As Integer, ByVal documentTemplate As String, ByVal printXML As String) As Stream Implements SelriVo.AYWSIClassStream.IIClassStreamService.GetApplicationPdfByteStream
        Return New MemoryStream(ApplicationPdf(userID, password, packageID, applicantID, documentTemplate))
    End Function

End Class
