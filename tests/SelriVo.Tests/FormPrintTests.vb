Imports SelriVo

Public Class FormPrintTests

    ''' <summary>
    ''' FormPrint with the stand-in's account typed in. In the test domain Mono's settings provider
    ''' finds no entry assembly, so My.Settings keeps its defaults here, not app.config's values.
    ''' </summary>
    Private Shared Function ShowSignedIn() As FormPrint
        ' CheckUser faults any user and password pair that iclass-data.xml lacks, so these must
        ' match an account element there.
        Dim form = Show(Of FormPrint)()
        Type(form, "uxUserName", "wsuser")
        Type(form, "uxPassword", "YOUR_PASSWORD")
        Return form
    End Function

    ''' <summary>
    ''' The program's My.Settings, a Friend class outside this assembly.
    ''' </summary>
    Private Shared ReadOnly Settings As Object = GetType(FormPrint).Assembly.GetType("SelriVo.My.MySettings").GetProperty("Default").GetValue(Nothing)

    Private Shared Function Reply(ByVal form As Form) As XElement
        Return XElement.Parse(Text(form, "uxOutput"))
    End Function

    <Fact>
    Public Sub OpensWithTheSettings()
        Using form = Show(Of FormPrint)()
            For Each pair In {("uxWSUrl", "WSUrl"), ("uxUserName", "WSUserID"), ("uxPassword", "WSPassword"),
                              ("uxAppPackageID", "AppPackageID"), ("uxRecPackageID", "RecPackageID"), ("uxAppIDs", "ApplicantIDs"),
                              ("uxPDFFile", "InputPDFFileName"), ("uxFileNamingConvention", "OutputFileNamingConvention"),
                              ("uxUploadQuestionIDs", "UploadQuestionIDs")}
                Assert.Equal(CStr(Settings(pair.Item2)), Text(form, pair.Item1))
            Next
            ' This pins the question ids to a known value, so the loop can't pass just because
            ' both sides are empty.
            Assert.Equal("267212", Text(form, "uxUploadQuestionIDs"))
        End Using
    End Sub

    <Fact>
    Public Sub CreateAppImageJob()
        Using form = ShowSignedIn()
            Type(form, "uxPDFFile", "22.pdf")
            Click(form, "uxCreateAppImages")
            Assert.Equal("App", Reply(form).@type)
            Assert.Equal("22", Reply(form).@packageId)
            ' The PDF file box is what arrives as the batch's template attribute.
            Assert.Equal("22.pdf", Reply(form).@template)
        End Using
    End Sub

    <Fact>
    Public Sub CreateRecImageJobUsesTheRecPackage()
        Using form = ShowSignedIn()
            Type(form, "uxAppIDs", "2545060,2551410")
            Click(form, "uxCreateRecImages")
            Assert.Equal("Rec", Reply(form).@type)
            ' 472 is not among the boxes typed here, so the Rec job must take its package from the
            ' rec package box, while the App jobs use 22. Count is 2 because NewBatch counts the
            ' two comma-separated ids.
            Assert.Equal("472", Reply(form).@packageId)
            Assert.Equal("2", Reply(form).@count)
        End Using
    End Sub

    <Fact>
    Public Sub CreateRecGridImageJob()
        Using form = ShowSignedIn()
            Type(form, "uxFileNamingConvention", "clientId_recId")
            Click(form, "uxCreateRecGridImages")
            Assert.Equal("RecGrid", Reply(form).@type)
            Assert.Equal("clientId_recId", Reply(form).@naming)
        End Using
    End Sub

    <Fact>
    Public Sub CreateUploadImageJobSendsTheQuestionIds()
        Using form = ShowSignedIn()
            Find(Of CheckBox)(form, "uxCreateTiff").Checked = False
            Click(form, "uxCreateUploadImages")
            Assert.Equal("App", Reply(form).@type)
            Assert.Equal("267212", Reply(form).@template)
            ' The box is unchecked, yet the batch records createTiff as true and the question ids
            ' as its template. The upload job therefore sends these whatever the box says.
            Assert.Equal("true", Reply(form).@createTiff)
        End Using
    End Sub

    <Fact>
    Public Sub GetJobStatusShowsTheBatch()
        Using form = ShowSignedIn()
            Click(form, "uxCreateRecImages")
            Dim id = Reply(form).@id
            Type(form, "uxJobID", id)
            Click(form, "uxGetImageJobStatus")
            Assert.Equal(id, Reply(form).@id)
            Assert.Equal("Rec", Reply(form).@type)
        End Using
    End Sub

    <Fact>
    Public Sub CreateTiffBoxFollowsTheSetting()
        ' My.Settings is one shared instance for the whole run, so Finally restores True or every
        ' later test would open with the box unchecked.
        Settings("CreateTiffFile") = False
        Try
            Using form = Show(Of FormPrint)()
                Assert.False(Find(Of CheckBox)(form, "uxCreateTiff").Checked)
            End Using
        Finally
            Settings("CreateTiffFile") = True
        End Try
    End Sub

    <Fact>
    Public Sub LeavingTheUrlBoxSendsTheNextCallToItsAddress()
        Using form = ShowSignedIn()
            Dim url = Find(Of TextBox)(form, "uxWSUrl")
            ' Focus moves into the URL box and then to another box, so the URL box's Leave
            ' handling runs, not just a text change.
            Dim leave = Sub(address As String)
                            url.Focus()
                            url.Text = address
                            Find(Of TextBox)(form, "uxJobID").Focus()
                        End Sub
            Click(form, "uxCreateAppImages")
            leave("")
            ' The empty address is reported in the output when focus leaves, not thrown. The next
            ' call still reaches IClassStandIn, so the earlier address stays in use.
            Assert.StartsWith("Invalid URI", Text(form, "uxOutput"))
            Click(form, "uxCreateAppImages")
            Assert.Equal("App", Reply(form).@type)
            leave("http://localhost:8732/iclassservice.svc")
            ' Port 8732 has no listener, so a call made after leaving the box with that address
            ' fails with EndpointNotFoundException, which escapes Click.
            Assert.Throws(Of ServiceModel.EndpointNotFoundException)(Sub() Click(form, "uxCreateAppImages"))
        End Using
    End Sub

End Class
