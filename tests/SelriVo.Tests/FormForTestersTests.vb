Imports SelriVo

Public Class FormForTestersTests

    ''' <summary>
    ''' The form's multi-line boxes break lines with Environment.NewLine, so expected indented XML
    ''' is built with it to compare exactly.
    ''' </summary>
    Private Shared Function Lines(ByVal ParamArray values As String()) As String
        Return String.Join(Environment.NewLine, values)
    End Function

    ''' <summary>
    ''' FormForTesters as a user starts it, its URL box pointing at the stand-in.
    ''' </summary>
    Private Shared Function ShowOnStandIn(ByVal url As String) As FormForTesters
        Dim form = Show(Of FormForTesters)()
        ' Typing the box after Show replaces the QA address the form loads with.
        ' EditedUrlTakesTheCallsAfterTheFirst shows that the form reads this box when a call is
        ' made, not only at load.
        Type(form, "uxWSUrl", url)
        Return form
    End Function

    <Fact>
    Public Sub OpensOnQaWithThePlainClient()
        Using form = Show(Of FormForTesters)()
            Assert.True(Find(Of RadioButton)(form, "rbQAService").Checked)
            ' Client reads the private objWS field, so this checks which generated client type the
            ' form holds, not just which radio button is shown.
            Assert.IsType(Of AYWSIClass.IClassServiceClient)(Client(form))
            Assert.Equal("https://qa.webservices.example/iclassservice.svc/iClassService", Text(form, "uxWSUrl"))
        End Using
    End Sub

    ''' <summary>
    ''' The client type depends on both the environment radio and the RadioButton7 choice.
    ''' Production with RadioButton7 gives the production stream client. Going back to QA keeps the
    ''' stream choice and puts the QA stream address in the box.
    ''' </summary>
    <Fact>
    Public Sub ProductionSwapsClientAndUrlAndBack()
        Using form = Show(Of FormForTesters)()
            Check(form, "rbProductionService")
            Assert.IsType(Of ProdAYWSIClass.IClassServiceClient)(Client(form))
            Assert.Equal("https://webservices.example/iclassservice.svc/iClassService", Text(form, "uxWSUrl"))
            Check(form, "RadioButton7")
            Assert.IsType(Of ProdAYWSIClassStream.IClassStreamServiceClient)(Client(form))
            Check(form, "rbQAService")
            Assert.IsType(Of AYWSIClassStream.IClassStreamServiceClient)(Client(form))
            Assert.Equal("https://qa.webservices.example/IClassStreamService.svc/IClassStreamService", Text(form, "uxWSUrl"))
        End Using
    End Sub

    <Fact>
    Public Sub SampleLoaderFillsTheBoxesWithIndentedXml()
        Using form = Show(Of FormForTesters)()
            Check(form, "RadioButton1")
            ' The sample is shown indented two spaces per level. Its date 4/1/2008 is what the
            ' greaterThan condition is compared against.
            Assert.Equal(Lines("<searchDetails>", "  <field id=""recCreatedDate"" value=""4/1/2008"" operator=""greaterThan"" />", "</searchDetails>"), Text(form, "txtSearchDetails"))
            Assert.StartsWith(Lines("<attributes>", "  <attr id=""applicantId"" />"), Text(form, "txtAttributes"))
            Assert.Equal("472", Text(form, "txtPackageID"))
        End Using
    End Sub

    <Fact>
    Public Sub GetRecProfileRecordsShowsTheIndentedReply()
        ' IClassStandIn replies unformatted, so the indentation here comes from the form. Trace:
        ' among package 472's records, Holds("greaterthan") needs a non-empty recCreatedDate.
        ' Compare parses both sides as dates under the invariant culture, reading 4/1/2008 as
        ' April 1, and a record is kept only when its date is later. Two records pass, hence
        ' count="2".
        Using form = ShowOnStandIn(StandIn)
            Check(form, "RadioButton1")
            Click(form, "Button2")
            Assert.Equal(Lines("<records count=""2"">",
                               "  <record>",
                               "    <attr id=""applicantId"">2545060</attr>",
                               "    <attr id=""recEmployer"">Lakeside High School</attr>",
                               "    <attr id=""recTitle"">Counselor</attr>",
                               "  </record>",
                               "  <record>",
                               "    <attr id=""applicantId"">2572958</attr>",
                               "    <attr id=""recEmployer"">Riverside College</attr>",
                               "    <attr id=""recTitle"">Coach</attr>",
                               "  </record>",
                               "</records>"), Text(form, "txtOutput"))
        End Using
    End Sub

    ''' <summary>
    ''' One call is made through each button pair. For the second, only the opening of the "37616"
    ''' attribute is checked, so its value isn't pinned.
    ''' </summary>
    <Fact>
    Public Sub GetAppSubmittedRecordsFromBothButtons()
        Using form = ShowOnStandIn(StandIn)
            Check(form, "RadioButton2")
            Click(form, "Button4")
            Assert.Contains("<records count=""1"">", Text(form, "txtOutput"))
            Assert.Contains("<attr id=""appSubmitDate"">03/15/2008</attr>", Text(form, "txtOutput"))
            Check(form, "RadioButton4")
            Click(form, "Button1")
            Assert.Contains("<attr id=""37616""", Text(form, "txtOutput"))
            Assert.Contains("<attr id=""37554"">Toronto</attr>", Text(form, "txtOutput"))
        End Using
    End Sub

    ''' <summary>
    ''' The dates come back as digit strings because Attr copies field text and, where
    ''' onlyNumbers='1', removes every non-digit. A stored 04/25/2008 would read 04252008.
    ''' </summary>
    <Fact>
    Public Sub GetRecSubmittedRecordsFromBothButtons()
        Using form = ShowOnStandIn(StandIn)
            Check(form, "RadioButton3")
            Click(form, "Button5")
            Assert.Contains("<records count=""1"">", Text(form, "txtOutput"))
            Assert.Contains("<attr id=""recSubmittedDate"">04252008</attr>", Text(form, "txtOutput"))
            Check(form, "RadioButton5")
            Click(form, "Button3")
            Assert.Contains("<attr id=""applicantID"">2551410</attr>", Text(form, "txtOutput"))
            Assert.Contains("<attr id=""recSubmittedDate"">3222008</attr>", Text(form, "txtOutput"))
        End Using
    End Sub

    ''' <summary>
    ''' A new form is shown for each case so an earlier bad value can't carry over. The cases are a
    ''' blank package id, a non-numeric one, a blank password and a blank user id. Each must give
    ''' one message box, focus on the offending box and no output.
    ''' </summary>
    <Fact>
    Public Sub BadFieldIsNamedAndFocusedWithoutACall()
        For Each bad In {("txtPackageID", " "), ("txtPackageID", "472a"), ("txtPassword", " "), ("txtUserID", " ")}
            Using form = ShowOnStandIn(StandIn)
                Check(form, "RadioButton1")
                Type(form, bad.Item1, bad.Item2)
                Assert.Equal(1, ClickClosingBoxes(form, "Button2"))
                Assert.Same(Find(Of Control)(form, bad.Item1), form.ActiveControl)
                Assert.Equal("", Text(form, "txtOutput"))
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Program.Start listens only on port 8731. After one good call the box is pointed at 8732, and
    ''' the EndpointNotFoundException escapes Click, so the form doesn't catch it.
    ''' </summary>
    <Fact>
    Public Sub EditedUrlTakesTheCallsAfterTheFirst()
        Using form = ShowOnStandIn(StandIn)
            Check(form, "RadioButton1")
            Click(form, "Button2")
            Type(form, "uxWSUrl", "http://localhost:8732/iclassservice.svc")
            Assert.Throws(Of ServiceModel.EndpointNotFoundException)(Sub() Click(form, "Button2"))
        End Using
    End Sub

    ''' <summary>
    ''' The form trims spaces and commas at both ends of each box but keeps the inner spacing. "
    ''' ,10450, 10451 , " arrives as "10450, 10451 ". NewBatch splits that on commas and counts the
    ''' non-blank pieces ("10450", " 10451 "), giving count 2.
    ''' </summary>
    <Fact>
    Public Sub CreateAppImageJobSendsTrimmedFields()
        Using form = ShowOnStandIn(StandIn)
            Type(form, "txtPackageID", "22")
            Type(form, "txtApplicantClientIds", " ,10450, 10451 , ")
            Type(form, "txtDocumentTemplate", " 22.pdf, ")
            Type(form, "txtFileNamingConvention", ",clientId_appId ")
            Click(form, "CreateAppImagesBatch")
            Dim reply = XElement.Parse(Text(form, "txtImageJobOutPutMessage"))
            Assert.Equal("App", reply.@type)
            Assert.Equal("Queued", reply.@status)
            Assert.Equal("10450, 10451 ", reply.@applicantIds)
            Assert.Equal("2", reply.@count)
            Assert.Equal("22.pdf", reply.@template)
            Assert.Equal("clientId_appId", reply.@naming)
        End Using
    End Sub

    ''' <summary>
    ''' The trailing comma of "2545060," is dropped before sending, so applicantIds holds the single
    ''' id.
    ''' </summary>
    <Fact>
    Public Sub CreateRecImageJobShowsTheNewBatch()
        Using form = ShowOnStandIn(StandIn)
            Type(form, "txtPackageID", "472")
            Type(form, "txtApplicantClientIds", "2545060,")
            Click(form, "CreateRecImagesBatch")
            Dim reply = XElement.Parse(Text(form, "txtImageJobOutPutMessage"))
            Assert.Equal("Rec", reply.@type)
            Assert.Equal("472", reply.@packageId)
            Assert.Equal("2545060", reply.@applicantIds)
        End Using
    End Sub

    ''' <summary>
    ''' The id from the create reply is fed back as typed text. GetImageBatchStatus returns the same
    ''' stored batch element, and nothing changes its status, so it still reads Queued. This reply
    ''' goes to txtOutput, not the job box.
    ''' </summary>
    <Fact>
    Public Sub GetBatchStatusShowsTheBatch()
        Using form = ShowOnStandIn(StandIn)
            Type(form, "txtPackageID", "22")
            Type(form, "txtApplicantClientIds", "10450")
            Click(form, "CreateAppImagesBatch")
            Dim id = XElement.Parse(Text(form, "txtImageJobOutPutMessage")).@id
            Type(form, "txtBatchID", id)
            Click(form, "getBatchStatus")
            Dim status = XElement.Parse(Text(form, "txtOutput"))
            Assert.Equal(id, status.@id)
            Assert.Equal("Queued", status.@status)
            Assert.Equal("10450", status.@applicantIds)
        End Using
    End Sub

    <Fact>
    Public Sub GetApplicationPdfWritesTheFile()
        ' The file is deleted first so the later read proves this run wrote it into the temporary
        ' working directory Forms sets.
        IO.File.Delete("10450.pdf")
        Using form = ShowOnStandIn(StandIn)
            Check(form, "RadioButton6")
            Click(form, "Button6")
            Assert.StartsWith("<pdf applicantId=""10450"">", Text(form, "txtImageJobOutPutMessage"))
            Assert.StartsWith("%PDF-", IO.File.ReadAllText("10450.pdf"))
            Type(form, "txtApplicantClientIds", "10450,10451")
            Click(form, "Button6")
            ' The contract's applicantID is an Integer, so the form parses the box. "10450,10451"
            ' fails that parse, and the form shows the FormatException message instead of calling.
            Assert.Equal("Input string was not in a correct format.", Text(form, "txtImageJobOutPutMessage"))
        End Using
    End Sub

    <Fact>
    Public Sub GetApplicationPdfByteWritesTheFileFromTheStream()
        IO.File.Delete("10450.pdf")
        ' Show is used rather than ShowOnStandIn because the stream contract has its own path. The
        ' URL is typed after checking RadioButton7 because changing the radio replaces the box's
        ' address.
        Using form = Show(Of FormForTesters)()
            Check(form, "RadioButton7")
            Assert.IsType(Of AYWSIClassStream.IClassStreamServiceClient)(Client(form))
            Type(form, "uxWSUrl", "http://localhost:8731/iclassstreamservice.svc")
            Click(form, "Button7")
            Assert.Equal(" File Created: 10450.pdf", Text(form, "txtImageJobOutPutMessage"))
            Assert.StartsWith("%PDF-", IO.File.ReadAllText("10450.pdf"))
            Type(form, "txtPassword", "wrong")
            Click(form, "Button7")
            ' CheckUser's fault carries an <error message> element, and the form shows only the
            ' message text.
            Assert.Equal("Unknown user or wrong password.", Text(form, "txtImageJobOutPutMessage"))
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheOutput()
        Using form = Show(Of FormForTesters)()
            Type(form, "txtOutput", "<records />")
            Click(form, "Clear")
            Assert.Equal("", Text(form, "txtOutput"))
        End Using
    End Sub

End Class
