Public Class FormForTesters
    ''' <summary>
    ''' Declared as Object so it can hold either the plain or the streaming service client, chosen
    ''' by the environment radios and RadioButton7. Every call through it is late-bound, so a wrong
    ''' method name or argument list only fails when that button is clicked.
    ''' </summary>
    Private objWS As Object

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sResults As String


        SetWebServiceURL()

        If Not ValidateInput() Then Exit Sub

        'sUserId     The user id for authentication
        'sPassword   The password for authentication
        'PackageID This is a limiting field. This corresponds to the package ID attribute in the onbase WPO
        'SearchXml
        'Attributes

        '    <searchDetails>
        '        <field id="recCreatedDate" value="4/1/2008 11:45:20 AM" operator="greaterThan" />
        '    </searchDetails>

        '<attributes>
        '  <attr id = "applicantId" />
        '  <attr id = "recEmployer" />
        '  <attr id = "recTitle" />
        '</attributes>

        sResults = objWS.GetRecProfileRecords(txtUserID.Text, _
                                              txtPassword.Text, _
                                              Convert.ToInt32(txtPackageID.Text), _
                                              txtSearchDetails.Text, _
                                              txtAttributes.Text)
        txtOutput.Text = FormatXML(sResults)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim sResults As String


        SetWebServiceURL()

        If Not ValidateInput() Then Exit Sub

        'sUserId     The user id for authentication
        'sPassword   The password for authentication
        'PackageID This is a limiting field. This corresponds to the package ID attribute in the onbase WPO
        'SearchXml
        'Attributes

        sResults = objWS.GetAppSubmittedRecords(txtUserID.Text, _
                                                txtPassword.Text, _
                                                Convert.ToInt32(txtPackageID.Text), _
                                                txtSearchDetails.Text, _
                                                txtAttributes.Text)
        txtOutput.Text = FormatXML(sResults)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim sResults As String

        SetWebServiceURL()
        If Not ValidateInput() Then Exit Sub

        'sUserId     The user id for authentication
        'sPassword   The password for authentication
        'PackageID This is a limiting field. This corresponds to the package ID attribute in the onbase WPO
        'SearchXml
        'Attributes

        sResults = objWS.GetRecSubmittedRecords(txtUserID.Text, _
                                                txtPassword.Text, _
                                                Convert.ToInt32(txtPackageID.Text), _
                                                txtSearchDetails.Text, _
                                                txtAttributes.Text)
        txtOutput.Text = FormatXML(sResults)
    End Sub

    ''' <summary>
    ''' Like the other sample loaders, this also runs on uncheck, so the fields hold whatever the
    ''' last sample handler to run wrote. FormatXML only indents these literals, so they must stay
    ''' well-formed or selecting the sample throws.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        txtSearchDetails.Text = FormatXML("<searchDetails>" & _
                                          "<field id='recCreatedDate' value='4/1/2008' operator='greaterThan' />" & _
                                          "</searchDetails>")
        txtAttributes.Text = FormatXML("<attributes>" & _
                                       "<attr id='applicantId' />" & _
                                       "<attr id='recEmployer' />" & _
                                       "<attr id='recTitle' />" & _
                                       "</attributes>")
        txtPackageID.Text = "472"
        txtOutput.Text = ""
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        txtSearchDetails.Text = FormatXML("<searchDetails>" & _
                                          "  <field id='appSubmittedDate' value='04/01/2008 ' operator='lessThan' />" & _
                                          "  <field id='37573' value='Canada' operator='equals' />" & _
                                          "</searchDetails>")
        txtAttributes.Text = FormatXML("<attributes>" & _
                                       "  <attr id='appSubmitDate' />" & _
                                       "  <attr id='appFeeFeeStatus' />" & _
                                       "  <attr id='appFeePaymentType' />" & _
                                       "  <attr id='appDecisionPublishDate' />" & _
                                       "  <attr id='37554' />" & _
                                       "  <attr id='37541' useCode='1' />" & _
                                       "</attributes>")
        txtPackageID.Text = "473"
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        txtSearchDetails.Text = FormatXML("<searchDetails>" & _
                                          "  <field id='applicantID' value='2545060,2551410,2554061,2555452,2556540,2572958' operator='inList' />" & _
                                          "  <field id='recSubmittedDate' value='04/22/2008' operator='greaterThan' />" & _
                                          "  <field id='recOnlineStatus' value='1' operator='equals' />" & _
                                          "</searchDetails>")
        txtAttributes.Text = FormatXML("<attributes>" & _
                                       "  <attr id='recEmail' />" & _
                                       "  <attr id='appEmail' />" & _
                                       "  <attr id='applicantID' />" & _
                                       "  <attr id='recSubmittedDate' onlyNumbers='1' />" & _
                                       "<attr id='35355' useCode='1' />" & _
                                       "  <attr id='35357' /></attributes>")
        txtPackageID.Text = "472"
        txtOutput.Text = ""
    End Sub



    Private Sub FormForTesters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Checking QA raises rbQAService_CheckedChanged, which creates objWS and fills uxWSUrl. It
        ' has to run before the endpoint is set below, or objWS is still Nothing there.
        rbQAService.Checked = True


        objWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(uxWSUrl.Text.Trim())
        txtPackageID.Focus()
    End Sub


    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        txtSearchDetails.Text = FormatXML("<searchDetails>" & _
                                          "<field id='37561' value='Male' operator='equals' />" & _
                                          "<field id='37573' value='Canada' operator='equals' />" & _
                                          "</searchDetails>")
        txtAttributes.Text = FormatXML("<attributes> " & _
                                       "<attr id='appSubmitDate' />" & _
                                       "  <attr id='appFeeFeeStatus' />" & _
                                       "  <attr id='appFeePaymentType' />" & _
                                       "  <attr id='appDecisionPublishDate' />" & _
                                       "  <attr id='37577' />" & _
                                       "  <attr id='37616' />" & _
                                       "  <attr id='37554' />" & _
                                       "</attributes>")
        txtPackageID.Text = "473"
        txtOutput.Text = ""
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        txtSearchDetails.Text = FormatXML("<searchDetails>" & _
                                          "  <field id='recSubmittedDate' value='3/22/2008' operator='equals' />" & _
                                          "  <field id='appSubmittedDate' value='' operator='notNull' />" & _
                                          "  <field id='recOnlineStatus' value='1' operator='equals' />" & _
                                          "</searchDetails>")
        txtAttributes.Text = FormatXML("<attributes>" & _
                                       "  <attr id='recEmail' />" & _
                                       "  <attr id='appEmail' />" & _
                                       "  <attr id='applicantID' />" & _
                                       "<attr id='recSubmittedDate' onlyNumbers='1' />" & _
                                       "<attr id='35355' useCode='1' />" & _
                                       "  <attr id='35357' />" & _
                                       "</attributes>")
        txtPackageID.Text = "472"
        txtOutput.Text = ""
    End Sub

    ''' <summary>
    ''' Same service call as Button4. This button sits beside the already-submitted apps sample
    ''' loaded by RadioButton4.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sResults As String


        SetWebServiceURL()

        If Not ValidateInput() Then Exit Sub

        'sUserId     The user id for authentication
        'sPassword   The password for authentication
        'PackageID This is a limiting field. This corresponds to the package ID attribute in the onbase WPO
        'SearchXml
        'Attributes

        '    <searchDetails>
        '        <field id="recCreatedDate" value="4/1/2008 11:45:20 AM" operator="greaterThan" />
        '    </searchDetails>

        '<attributes>
        '  <attr id = "applicantId" />
        '  <attr id = "recEmployer" />
        '  <attr id = "recTitle" />
        '</attributes>

        sResults = objWS.GetAppSubmittedRecords(txtUserID.Text, _
                                                txtPassword.Text, _
                                                Convert.ToInt32(txtPackageID.Text), _
                                                txtSearchDetails.Text, _
                                                txtAttributes.Text)
        txtOutput.Text = FormatXML(sResults)

    End Sub

    ''' <summary>
    ''' Same service call as Button5. This button sits beside the already-submitted recs sample
    ''' loaded by RadioButton5.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim sResults As String

        SetWebServiceURL()
        If Not ValidateInput() Then Exit Sub

        'sUserId     The user id for authentication
        'sPassword   The password for authentication
        'PackageID This is a limiting field. This corresponds to the package ID attribute in the onbase WPO
        'SearchXml
        'Attributes

        sResults = objWS.GetRecSubmittedRecords(txtUserID.Text, _
                                                txtPassword.Text, _
                                                Convert.ToInt32(txtPackageID.Text), _
                                                txtSearchDetails.Text, _
                                                txtAttributes.Text)
        txtOutput.Text = FormatXML(sResults)
    End Sub

    Private Sub txtPackageID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPackageID.TextChanged

    End Sub

    ''' <summary>
    ''' Stops at the first field that fails, in the order package ID, password, user ID, and moves
    ''' focus there. The package ID must parse as an Int32 for Convert.ToInt32 in the caller; the
    ''' password and user ID must not be blank or whitespace-only.
    ''' </summary>
    Private Function ValidateInput() As Boolean
        If Not Integer.TryParse(txtPackageID.Text, Nothing) Then
            MessageBox.Show("Please enter an Admission Package ID when getting Apps and Recommendation Package ID when getting Recs.")
            txtPackageID.Focus()
            Return False
        End If

        If txtPassword.Text.Trim = "" Then
            MessageBox.Show("Please enter a Password.")
            txtPassword.Focus()
            Return False
        End If
        If txtUserID.Text.Trim = "" Then
            MessageBox.Show("Please enter a User ID.")
            txtUserID.Focus()
            Return False
        End If

        Return True
    End Function


    ''' <summary>
    ''' Reparses XML and writes it back indented. It throws XmlException on empty or malformed
    ''' input, and the record and batch handlers do not catch it, so every response they format must
    ''' be well-formed XML. Attribute values come out in double quotes, so the single-quoted samples
    ''' are rewritten.
    ''' </summary>
    Private Function FormatXML(ByVal sUnformattedXml As String) As String

        Dim doc As System.Xml.XmlDocument = New System.Xml.XmlDocument()
        Dim sb As New System.Text.StringBuilder()
        Dim sw As New System.IO.StringWriter(sb)

        Dim xtw As System.Xml.XmlTextWriter = _
          New System.Xml.XmlTextWriter(sw)

        ' With no resolver, DTDs and external entities named in the input are not fetched while
        ' loading.
        doc.XmlResolver = Nothing
        doc.LoadXml(sUnformattedXml)
        xtw.Formatting = System.Xml.Formatting.Indented
        doc.WriteTo(xtw)

        Return sb.ToString()

    End Function

    Private Sub Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear.Click
        txtOutput.Text = ""
    End Sub

    ''' <summary>
    ''' Runs no ValidateInput. txtPackageID and txtBatchID must hold integers, or Convert.ToInt32
    ''' throws FormatException before any call is made.
    ''' </summary>
    Private Sub getBatchStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getBatchStatus.Click
        Dim sResults As String

        SetWebServiceURL()

        'sUserId     The user id for authentication
        'sPassword   The password for authentication
        'PackageID This is a limiting field. This corresponds to the package ID attribute in the onbase WPO
        'batchId

        sResults = objWS.GetImageBatchStatus(txtUserID.Text, _
                                             txtPassword.Text, _
                                             Convert.ToInt32(txtPackageID.Text), _
                                             Convert.ToInt32(txtBatchID.Text))
        txtOutput.Text = FormatXML(sResults)
    End Sub

    ''' <summary>
    ''' Runs no ValidateInput. The three text fields are trimmed of whitespace, then of leading and
    ''' trailing commas: " 101,102, " becomes "101,102". Commas and spaces inside are kept, so "101,
    ''' 102 ," becomes "101, 102 " with its trailing space.
    ''' </summary>
    Private Sub CreateAppImagesBatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateAppImagesBatch.Click
        SetWebServiceURL()

        txtImageJobOutPutMessage.Text = String.Empty

        Dim sResults As String

        'sUserId     The user id for authentication
        'sPassword   The password for authentication
        'PackageID This is a limiting field. This corresponds to the package ID attribute in the onbase WPO
        'csApplicantClientIDs - can be blank and gets all eligible apps that have not been claimed already
        'DocumentTemplate
        'Application with Essay End result would be somet like localId_parentAppId.pdf
        'clientId_appId.pdf
        'clientId_recId.pdf

        sResults = objWS.CreateAppImagesBatch(txtUserID.Text, _
                                              txtPassword.Text, _
                                              Convert.ToInt32(txtPackageID.Text), _
                                              txtApplicantClientIds.Text.Trim().Trim(New Char() {","}), _
                                              txtDocumentTemplate.Text.Trim().Trim(New Char() {","}), _
                                              txtFileNamingConvention.Text.Trim().Trim(New Char() {","}), _
                                              cbCreateTiff.Checked)
        txtImageJobOutPutMessage.Text = FormatXML(sResults)
    End Sub

    ''' <summary>
    ''' Same inputs and trimming as CreateAppImagesBatch_Click, sent to CreateRecImagesBatch.
    ''' </summary>
    Private Sub CreateRecImagesBatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateRecImagesBatch.Click
        SetWebServiceURL()

        txtImageJobOutPutMessage.Text = String.Empty

        Dim sResults As String

        'sUserId     The user id for authentication
        'sPassword   The password for authentication
        'PackageID This is a limiting field. This corresponds to the package ID attribute in the onbase WPO
        'csApplicantClientIDs - can be blank and gets all eligible apps that have not been claimed already
        'DocumentTemplate
        'Application with Essay End result would be somet like localId_parentAppId.pdf
        'clientId_appId.pdf
        'clientId_recId.pdf

        sResults = objWS.CreateRecImagesBatch(txtUserID.Text, _
                                              txtPassword.Text, _
                                              Convert.ToInt32(txtPackageID.Text), _
                                              txtApplicantClientIds.Text.Trim().Trim(New Char() {","}), _
                                              txtDocumentTemplate.Text.Trim().Trim(New Char() {","}), _
                                              txtFileNamingConvention.Text.Trim().Trim(New Char() {","}), _
                                              cbCreateTiff.Checked)
        txtImageJobOutPutMessage.Text = FormatXML(sResults)
    End Sub

    Private Sub cmdProcessJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcessJob.Click
    End Sub

    ''' <summary>
    ''' Reads uxWSUrl on every call, so an address typed into the box replaces the configured
    ''' endpoint address for the next request. A client keeps the address of its first call, so a
    ''' new address after that takes a new client of the same kind.
    ''' </summary>
    Private Sub SetWebServiceURL()
        Dim address As New System.ServiceModel.EndpointAddress(uxWSUrl.Text.Trim())
        If objWS.State <> System.ServiceModel.CommunicationState.Created AndAlso address.Uri <> objWS.Endpoint.Address.Uri Then
            objWS.Abort()
            objWS = Activator.CreateInstance(objWS.GetType(), objWS.Endpoint.Binding, address)
        End If
        objWS.Endpoint.Address = address

    End Sub
    

    ''' <summary>
    ''' CheckedChanged fires on uncheck as well as check, and this handler does not test
    ''' rbQAService.Checked. Switching environments therefore runs more than one of these handlers,
    ''' and objWS and uxWSUrl end up as set by whichever ran last. The strings passed to the clients
    ''' are endpoint configuration names and must exist in the application config.
    ''' </summary>
    Private Sub rbQAService_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbQAService.CheckedChanged
        If objWS IsNot Nothing Then objWS.Abort()
        If RadioButton7.Checked = True Then
            objWS = New AYWSIClassStream.IClassStreamServiceClient("IClassService24")
            uxWSUrl.Text = "https://qa.webservices.example/IClassStreamService.svc/IClassStreamService"
        Else
            objWS = New AYWSIClass.IClassServiceClient("IClassService5")
            uxWSUrl.Text = "https://qa.webservices.example/iclassservice.svc/iClassService"
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the QA handler, for production. The configuration names IClassService25 and
    ''' IClassService6 must exist in the config.
    ''' </summary>
    Private Sub rbProductionService_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbProductionService.CheckedChanged
        If objWS IsNot Nothing Then objWS.Abort()
        If RadioButton7.Checked = True Then
            objWS = New ProdAYWSIClassStream.IClassStreamServiceClient("IClassService25")
            uxWSUrl.Text = "https://webservices.example/IClassStreamService.svc/IClassStreamService"
        Else
            objWS = New ProdAYWSIClass.IClassServiceClient("IClassService6")
            uxWSUrl.Text = "https://webservices.example/iclassservice.svc/iClassService"
        End If
    End Sub

    ''' <summary>
    ''' Same pattern again, for dev, using configuration names IClassService26 and IClassService8.
    ''' </summary>
    Private Sub rbDevService_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDevService.CheckedChanged
        If objWS IsNot Nothing Then objWS.Abort()
        If RadioButton7.Checked = True Then
            objWS = New DevEVNOVELStream.IClassStreamServiceClient("IClassService26")
            uxWSUrl.Text = "https://localhost/IClassStreamService.svc/IClassStreamService"
        Else
            objWS = New DevEVNOVEL.IClassServiceClient("IClassService8")
            uxWSUrl.Text = "https://localhost/IClassService.svc/IClassService"
        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try


            SetWebServiceURL()

            txtImageJobOutPutMessage.Text = String.Empty

            Dim sResults As String

            'sUserId     The user id for authentication
            'sPassword   The password for authentication
            'packageId This is a limiting field. This corresponds to the package ID attribute in the onBASE WPO
            'applicationId can be a Application or Recommendation Onbase ID
            'This is the ID for the Document Template configured in on Base to use.
            'Allows you to customize your print job by using the following parameters.

            'The web service will create data document.  Treat this response as you would any other limiting parm. 
            '<PrintOptions>
            'This flag of ApplicationGraph set to true will fetch the application and profile info into the application to be sent to onbase;
            '<ApplicationGraph>true</ApplicationGraph>
            '<Rec>true</Rec>
            '<Essay>true</Essay>
            '<ExcludeCustomComponents>true</ExcludeCustomComponents>
            'Exclude any optional or system addition components (like Fee, Photo)
            '<ExcludeAdditionOptions>true</ExcludeAdditionOptions>
            'decision flag to un-comment
            '<DecisionStatusGraph>true</DecisionStatusGraph>
            '</PrintOptions>




            Dim source As String

            ' Convert.ToInt32 takes a single number, so this button needs one id in
            ' txtApplicantClientIds, not the comma list the batch buttons accept.
            sResults = objWS.GetApplicationPdf(txtUserID.Text, _
                                               txtPassword.Text, _
                                               Convert.ToInt32(txtPackageID.Text), _
                                               Convert.ToInt32(txtApplicantClientIds.Text), _
                                               txtDocumentTemplate.Text, _
                                               txtSearchDetails.Text)
            ' Shows a preview only. Past 200 characters, the first 100 and the last 25 are kept: a
            ' 5000-character response shows characters 0 to 99 plus 4975 to 4999, 125 in all.
            ' Responses of up to 200 characters are shown whole.
            If sResults.Length > 200 Then
                txtImageJobOutPutMessage.Text = sResults.Substring(0, 100) + sResults.Substring(sResults.Length - 25, 25)
            Else
                txtImageJobOutPutMessage.Text = sResults
            End If

            Dim doc As System.Xml.XmlDocument = New System.Xml.XmlDocument()
            doc.XmlResolver = Nothing
            doc.LoadXml(sResults)

            source = ""
            ' Only the first data element is used, and its first child must be the text node
            ' holding the base64 PDF. An empty data element leaves ChildNodes(0) as Nothing, and
            ' the exception lands in the Catch below. With no data element, no file is written and
            ' only the preview remains.
            Dim elList As System.Xml.XmlNodeList = doc.GetElementsByTagName("data")
            If Not elList.Count = 0 Then
                source = elList(0).ChildNodes(0).Value

                Dim pdfBytes As Byte()
                pdfBytes = Convert.FromBase64String(source)

                ' The file name is the id text plus .pdf, a relative path, so the file lands in
                ' the current working directory.
                CreateImageFile(pdfBytes, txtApplicantClientIds.Text + ".pdf")
            End If

        Catch ex As Exception
            txtImageJobOutPutMessage.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Replaces any existing file at fileName with the given bytes. A relative name resolves
    ''' against the current directory.
    ''' </summary>
    Private Sub CreateImageFile(ByRef pdfBytes() As Byte, ByVal fileName As String)
        If My.Computer.FileSystem.FileExists(fileName) = True Then
            My.Computer.FileSystem.DeleteFile(fileName)
        End If
        My.Computer.FileSystem.WriteAllBytes(fileName, pdfBytes, False)
    End Sub

    ''' <summary>
    ''' Loads the same print defaults as RadioButton7 but leaves objWS as it is.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        txtSearchDetails.Text = "<PrintOptions><Rec>true</Rec><Essay>true</Essay></PrintOptions>"
        txtApplicantClientIds.Text = "10450"
        txtDocumentTemplate.Text = "22.pdf"
        txtPackageID.Text = "22"
        txtUserID.Text = "wsuser"
        txtPassword.Text = "YOUR_PASSWORD"
        txtOutput.Text = ""
    End Sub

    ''' <summary>
    ''' RadioButton1 to RadioButton7 share the form as one group, so picking any other sample
    ''' unchecks this one and runs this handler again. The print defaults are reloaded, and because
    ''' RadioButton7.Checked is then False, the plain client is put back for the current
    ''' environment. When it is checked, objWS becomes the streaming client.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        txtSearchDetails.Text = "<PrintOptions><Rec>true</Rec><Essay>true</Essay></PrintOptions>"
        txtApplicantClientIds.Text = "10450"
        txtDocumentTemplate.Text = "22.pdf"
        txtPackageID.Text = "22"
        txtUserID.Text = "wsuser"
        txtPassword.Text = "YOUR_PASSWORD"
        txtOutput.Text = ""

        ' The environment radios sit in Panel1, a separate group, so their state is read here. The
        ' environment handlers rebuild the client only when the environment changes, not when
        ' RadioButton7 does.
        If objWS IsNot Nothing Then objWS.Abort()
        If rbDevService.Checked = True Then
            If RadioButton7.Checked = True Then
                objWS = New DevEVNOVELStream.IClassStreamServiceClient("IClassService26")
                uxWSUrl.Text = "https://localhost/IClassStreamService.svc/IClassStreamService"
            Else
                objWS = New DevEVNOVEL.IClassServiceClient("IClassService8")
                uxWSUrl.Text = "https://localhost/IClassService.svc/IClassService"
            End If
        ElseIf rbProductionService.Checked = True Then
            If RadioButton7.Checked = True Then
                objWS = New ProdAYWSIClassStream.IClassStreamServiceClient("IClassService25")
                uxWSUrl.Text = "https://webservices.example/IClassStreamService.svc/IClassStreamService"
            Else
                objWS = New ProdAYWSIClass.IClassServiceClient("IClassService6")
                uxWSUrl.Text = "https://webservices.example/iclassservice.svc/iClassService"
            End If
        ElseIf rbQAService.Checked = True Then
            If RadioButton7.Checked = True Then
                objWS = New AYWSIClassStream.IClassStreamServiceClient("IClassService24")
                uxWSUrl.Text = "https://qa.webservices.example/IClassStreamService.svc/IClassStreamService"
            Else
                objWS = New AYWSIClass.IClassServiceClient("IClassService5")
                uxWSUrl.Text = "https://qa.webservices.example/iclassservice.svc/iClassService"
            End If
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim sResults As IO.Stream = Nothing
        Dim fs As IO.FileStream = Nothing
        Try
            SetWebServiceURL()

            txtImageJobOutPutMessage.Text = String.Empty
            sResults = objWS.GetApplicationPdfByteStream(txtUserID.Text, _
                                                          txtPassword.Text, _
                                                          Convert.ToInt32(txtPackageID.Text), _
                                                          Convert.ToInt32(txtApplicantClientIds.Text), _
                                                          txtDocumentTemplate.Text, _
                                                          txtSearchDetails.Text)

            'The web service will create data document.  Treat this response as you would any other limiting parm. 
            '<PrintOptions>
            'This flag of ApplicationGraph set to true will fetch the application and profile info into the application to be sent to onbase;
            '<ApplicationGraph>true</ApplicationGraph>
            '<Rec>true</Rec>
            '<Essay>true</Essay>
            '<ExcludeCustomComponents>true</ExcludeCustomComponents>
            'Exclude any optional or system addition components (like Fee, Photo)
            '<ExcludeAdditionOptions>true</ExcludeAdditionOptions>
            'decision flag to un-comment
            '<DecisionStatusGraph>true</DecisionStatusGraph>
            '</PrintOptions>

            Dim buffer(4096) As Byte
            Dim read As Integer
            Dim fileName As String = txtApplicantClientIds.Text + ".pdf"
            If My.Computer.FileSystem.FileExists(fileName) = True Then
                My.Computer.FileSystem.DeleteFile(fileName)
            End If
            ' The old file was deleted just above, so Append mode starts a new empty file and the
            ' loop writes from its start.
            fs = New IO.FileStream(fileName, IO.FileMode.Append, IO.FileAccess.Write, IO.FileShare.ReadWrite)


            ' Reads at most 4096 bytes at a time; the buffer, declared with upper bound 4096,
            ' holds 4097, and the last one is never used. A read may return fewer bytes than
            ' asked, so only that count is written. The loop ends when Read returns 0 at end of
            ' stream.
            read = sResults.Read(buffer, 0, 4096)
            fs.Flush()
            While read > 0
                fs.Write(buffer, 0, read)
                read = sResults.Read(buffer, 0, 4096)
            End While
            fs.Close()
            sResults.Close()
            txtImageJobOutPutMessage.Text = " File Created: " + fileName

        Catch ex As Exception
            ' Service faults may carry XML in the message. If it parses and has an error element,
            ' its message attribute is shown. Otherwise the LoadXml failure is swallowed, the
            ' document stays empty, no error element is found, and the raw message is shown.
            Dim doc As New Xml.XmlDocument
            doc.XmlResolver = Nothing
            Try
                doc.LoadXml(ex.Message)
            Catch
            End Try
            Dim elList As Xml.XmlNodeList = doc.GetElementsByTagName("error")
            If Not elList.Count = 0 Then
                txtImageJobOutPutMessage.Text = elList(0).Attributes("message").Value
            Else
                txtImageJobOutPutMessage.Text = ex.Message
            End If

        Finally
            If fs IsNot Nothing Then fs.Close()
            If sResults IsNot Nothing Then sResults.Close()
        End Try
    End Sub

  
End Class
