' Runs queries against a remote record service from a test form. Each query button checks that the
' package ID is a whole number, then sends the fixed credentials, the package ID, the enabled
' search XML and the attribute XML to one service method, and shows the returned string. The radio
' buttons load sample package IDs and XML into the boxes, and two buttons choose which search box
' is enabled, which decides what GetSearchCondition sends. The service client is one shared field
' whose endpoint is set from the URL box when the form loads. Helpers also turn search XML into
' SQL field lists or WHERE clauses, map operator words and field IDs, check dates and integers,
' inspect attribute XML and strip non-digits.
Imports System.IO
Imports System.Xml
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.ServiceModel

Public Class Form2
    ''' <summary>
    ''' One client serves every handler. Form2_Load points its endpoint at the URL box text before
    ''' any button can be clicked, so every later call uses that address.
    ''' </summary>
    Dim objWS As New AYWSIClass.IClassServiceClient
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Queries recommendation profile records. The Int32 conversion below cannot throw, because
    ''' ValidatePackageID has already run the same Convert.ToInt32 on this text.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim strOutPut As String

        If Not ValidatePackageID() Then Exit Sub
        strOutPut = objWS.GetRecProfileRecords("SERVICE_USER", "SERVICE_PASSWORD", Convert.ToInt32(txtPackageID.Text), GetSearchCondition(), txtAttributes.Text)
        txtOutput.Text = strOutPut
    End Sub
    ''' <summary>
    ''' Walks the search XML element by element and builds either a comma-separated select list or
    ''' an AND-joined WHERE clause, depending on AY_SQLType. Example: &lt;field id='recCreatedDate'
    ''' value='02/01/2008' operator='equals'/&gt; under GetRecProfileRecords gives "CreateDate =
    ''' '02/01/2008'", and a second such field is appended after " AND ".
    ''' </summary>
    Private Function Build_Sql(ByVal strSearchDetailsXML As String, ByVal AY_ServiceName As AY_ServiceName, ByVal AY_SQLType As AY_SQLType) As String
        Dim objXMLReader As XmlReader
        Dim strID As String = ""
        Dim strOperator As String = ""
        Dim strValue As String = ""
        Dim strSQLWhere As String = ""
        Dim strSQLFieldName As String = ""
        Dim strSQL As String = ""

        objXMLReader = XmlReader.Create(New StringReader(strSearchDetailsXML))

        While objXMLReader.Read()
            Select Case objXMLReader.NodeType
                Case XmlNodeType.Element

                    Debug.WriteLine(objXMLReader.Name)

                    If objXMLReader.AttributeCount > 0 Then
                        While objXMLReader.MoveToNextAttribute()
                            ' Attribute names are matched case-insensitively, but their values are
                            ' kept exactly as written.
                            If objXMLReader.Name.ToLower = "id" Then
                                strID = objXMLReader.Value
                            End If
                            If objXMLReader.Name.ToLower = "value" Then
                                strValue = objXMLReader.Value
                            End If
                            If objXMLReader.Name.ToLower = "operator" Then
                                strOperator = objXMLReader.Value
                            End If

                            ' This check runs after every attribute, so a part is used as soon as
                            ' it is available, whatever order the attributes appear in on the
                            ' element.
                            If AY_SQLType = SelriVo.AY_SQLType.SQL_Select Then
                                If strID <> "" Then
                                    strSQLFieldName = GetSQLFieldName(strID, AY_ServiceName)
                                    strID = ""
                                End If
                            ElseIf AY_SQLType = SelriVo.AY_SQLType.SQLWhere Then
                                If strID <> "" AndAlso strValue <> "" AndAlso strOperator <> "" Then
                                    ' strValue is passed ByRef, so GetSQLFieldName may wrap it in
                                    ' single quotes before it is read again at the end of this
                                    ' expression. VB evaluates the concatenation left to right, so
                                    ' the quoted value is the one appended. An operator word that
                                    ' is not listed maps to an empty string here.
                                    strSQLWhere = GetSQLFieldName(strID, AY_ServiceName, strValue) & " " & GetSQLOperator(strOperator) & " " & strValue

                                    ' The parts are cleared only after a full condition is formed.
                                    ' An element missing one part therefore leaves its id or value
                                    ' set, and these can combine with the next element's
                                    ' attributes.
                                    strID = ""
                                    strValue = ""
                                    strOperator = ""
                                End If
                            End If

                        End While
                    End If

                    If AY_SQLType = SelriVo.AY_SQLType.SQL_Select Then
                        ' Merging happens once per element, after all its attributes are read. An
                        ' empty field name adds nothing; this covers an unknown ID and also
                        ' Nothing, which VB's = treats as equal to "".
                        If strSQL = "" And strSQLFieldName <> "" Then
                            strSQL = strSQLFieldName
                        ElseIf strSQL <> "" And strSQLFieldName <> "" Then
                            strSQL += ", " & strSQLFieldName
                        End If

                        ' The reset stops an element without a recognised id from repeating the
                        ' previous element's field.
                        strSQLFieldName = ""
                    ElseIf AY_SQLType = SelriVo.AY_SQLType.SQLWhere Then
                        If strSQL = "" And strSQLWhere <> "" Then
                            strSQL = strSQLWhere
                        ElseIf strSQL <> "" And strSQLWhere <> "" Then
                            strSQL += " AND " & strSQLWhere
                        End If

                        strSQLWhere = ""

                    End If

            End Select
        End While

        objXMLReader.Close()

        Return strSQL
    End Function
    ''' <summary>
    ''' Maps an operator word, compared in lower case, to its SQL symbol; for example "Greater Or
    ''' Equals" gives "&gt;=". Words not listed, such as "lessThan" or "inList" in the sample search
    ''' XML, give an empty string.
    ''' </summary>
    Private Function GetSQLOperator(ByRef strOperator As String) As String
        Dim strTmpoperator As String
        strTmpoperator = strOperator.ToLower

        If strTmpoperator = ("equals").ToLower Then
            Return "="
        ElseIf strTmpoperator = ("greater than") Then
            Return ">"
        ElseIf strTmpoperator = ("less than").ToLower Then
            Return "<"
        ElseIf strTmpoperator = ("greater or equals").ToLower Then
            Return ">="
        ElseIf strTmpoperator = ("less or equals").ToLower Then
            Return "<="
        ElseIf strTmpoperator = ("not equals").ToLower Then
            Return "<>"
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Maps a field ID, ignoring case, to a column for GetRecProfileRecords only. The date and
    ''' first-name IDs also wrap the ByRef value in single quotes, so the caller's WHERE text gets a
    ''' quoted literal; recpackageId leaves the value bare. Unknown IDs return "". For the other two
    ''' service names the Select falls through to Nothing.
    ''' </summary>
    Private Function GetSQLFieldName(ByRef strFieldName As String, ByVal AY_ServiceName As AY_ServiceName, Optional ByRef strValue As String = "") As String
        Dim strTmpFieldName As String
        Select Case AY_ServiceName
            Case AY_ServiceName.GetRecProfileRecords
                strTmpFieldName = strFieldName.ToLower

                If strTmpFieldName = ("recCreatedDate").ToLower Then
                    strValue = "'" & strValue & "'"
                    Return "CreateDate"
                ElseIf strTmpFieldName = ("recfirstname").ToLower Then
                    strValue = "'" & strValue & "'"
                    Return "firstname"
                ElseIf strTmpFieldName = ("recpackageId").ToLower Then
                    Return "packageId"
                Else
                    Return ""
                End If
            Case AY_ServiceName.GetRecSubmittedRecords

            Case AY_ServiceName.GetAppSubmittedRecords

        End Select
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns True only when Convert.ToDateTime parses the text under the current culture, so
    ''' "02/01/2008" can mean different days. Empty text returns False, and so does Nothing, because
    ''' VB's = treats Nothing as equal to "". Any parse exception also returns False.
    ''' </summary>
    Private Function ValidateDate(ByVal strDate As String) As Boolean
        Dim objTempDate As New DateTime
        Try
            If strDate = "" OrElse strDate Is Nothing Then
                Return False
            Else
                objTempDate = Convert.ToDateTime(strDate)
            End If
        Catch ex As Exception
            Return False
        Finally
            objTempDate = Nothing
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Follows the same flow as Button2_Click, but calls GetAppSubmittedRecords.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim strOutPut As String

        If Not ValidatePackageID() Then Exit Sub
        strOutPut = objWS.GetAppSubmittedRecords("SERVICE_USER", "SERVICE_PASSWORD", Convert.ToInt32(txtPackageID.Text), GetSearchCondition(), txtAttributes.Text)
        txtOutput.Text = strOutPut
    End Sub
    ''' <summary>
    ''' Inside this class this method shadows VB's IsNumeric. It returns True only when
    ''' Convert.ToInt32 accepts the text. Decimals such as "2.5", values outside the Int32 range and
    ''' empty text all give False, while surrounding spaces and a leading sign are accepted.
    ''' </summary>
    Private Function IsNumeric(ByVal strNumber As String) As Boolean
        Dim objTempNumber As Integer
        Try
            If strNumber = "" Then
                Return False
            Else
                objTempNumber = Convert.ToInt32(strNumber)
            End If
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' The package ID must convert to an Int32 for the calls; otherwise says so and moves focus there.
    ''' </summary>
    Private Function ValidatePackageID() As Boolean
        If IsNumeric(txtPackageID.Text) Then Return True
        MessageBox.Show("Please enter a whole number as the Package ID.")
        txtPackageID.Focus()
        Return False
    End Function

    ''' <summary>
    ''' Follows the same flow as Button2_Click, but calls GetRecSubmittedRecords.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim strOutPut As String

        If Not ValidatePackageID() Then Exit Sub
        strOutPut = objWS.GetRecSubmittedRecords("SERVICE_USER", "SERVICE_PASSWORD", Convert.ToInt32(txtPackageID.Text), GetSearchCondition(), txtAttributes.Text)
        txtOutput.Text = strOutPut
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when a radio button becomes unchecked, and these handlers do not
    ''' test Checked. This preset enables only the first search box, so that box supplies the search
    ''' condition. The integer 23 becomes the text "23" through implicit conversion.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        lblPackageID.Text = "Recommendation's Package ID"
        txtPackageID.Text = 23
        txtSearchDetails.Enabled = True
        txtSearchDetails2.Enabled = False
        txtSearchDetails.Text = "<searchDetails><field id='recCreatedDate' value='02/01/2008' operator='equals'/></searchDetails>"
        txtAttributes.Text = "<attributes>" & vbTab & "<attr id='recFirstName'/>" & vbTab & "<attr id='recLastName'/>" & vbTab & "<attr id='recAddress1'/>" & vbTab & "<attr id='recAddress2'/>" & vbTab & "<attr id='recCity'/>" & vbTab & "<attr id='recState'/>" & vbTab & "<attr id='recCountry'/>" & vbTab & "<attr id='recZip'/>" & vbTab & "<attr id='recPhone'/>" & vbTab & "<attr id='recEmail'/>" & vbTab & "<attr id='recOnline'/>" & vbTab & "<attr id='recTitle'/>" & vbTab & "<attr id='recEmployer'/>" & vbTab & "<attr id='recRelationship'/>" & vbTab & "<attr id='recWaveExamine'/>" & vbTab & "<attr id='recSubmittedDate'/>" & vbTab & "<attr id='recCreatedDate'/>" & vbTab & "<attr id='recFirstVisitDate'/>" & vbTab & "<attr id='recLastVisitDate'/>" & vbTab & "<attr id='recAllowEdit'/>" & vbTab & "<attr id='recStatus'/>" & vbTab & "<attr id='recCompleteStatus'/>" & vbTab & "<attr id='recUpdatedDate' onlyNumbers='1'/>" & vbTab & "<attr id='recField1'/>" & vbTab & "<attr id='recField2'/>" & vbTab & "<attr id='recField3'/><attr id='recField4'/>" & vbTab & "<attr id='recField5'/></attributes>"
        txtOutput.Text = ""
    End Sub

    ''' <summary>
    ''' Leaves both search boxes disabled, so GetSearchCondition returns "" for this preset until
    ''' Button1 or Button3 enables one of them.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        lblPackageID.Text = "Application's Package ID"
        txtPackageID.Text = 22
        txtSearchDetails.Enabled = False
        txtSearchDetails2.Enabled = False
        txtSearchDetails.Text = "<searchDetails><field id='appSubmittedDate' value='02/28/2002' operator='equals' /><field id='678' value='Male' operator='equals' /></searchDetails>"
        txtSearchDetails2.Text = "<searchDetails><field id='682' value='12/25/1946' operator='equals' /><field id='678' value='Male' operator='equals' /></searchDetails>"
        txtAttributes.Text = "<attributes><attr id='678'/><attr id='673' /><attr id='675' /></attributes>"
        txtOutput.Text = ""
    End Sub

    ''' <summary>
    ''' Also disables both search boxes. This sample search XML uses operator words (lessThan,
    ''' inList, notNull) that GetSQLOperator does not map.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        lblPackageID.Text = "Recommendation's Package ID"
        txtPackageID.Text = 23
        txtSearchDetails.Enabled = False
        txtSearchDetails2.Enabled = False
        txtSearchDetails.Text = "<searchDetails><field id=""applicantID"" value=""1336,1956,2188,2387,2437,2522,2541,2649,2709,2745,2769,3557"" operator=""inList"" /><field id=""recSubmittedDate"" value=""3/22/2008"" operator=""lessThan"" /><field id=""recOnlineStatus"" value=""1"" operator=""equals"" /></searchDetails>"
        txtSearchDetails2.Text = "<searchDetails><field id='recSubmittedDate' value='3/22/2008' operator='lessThan'/>" & vbTab & "<field id='appSubmittedDate' value='' operator='notNull'/>" & vbTab & "<field id='recOnlineStatus' value='1' operator='equals'/></searchDetails>"
        txtAttributes.Text = "<attributes><attr id=""recEmail"" /><attr id=""appEmail"" /><attr id=""applicantID"" /><attr id=""recSubmittedDate"" onlyNumbers=""1"" /><attr id=""10508""/><attr id=""10510""/><attr id=""10511""/><attr id=""10506""/><attr id=""10508""/><attr id=""10509"" useCode=""1""/><attr id=""10510""/><attr id=""10511""/><attr id=""3510""/><attr id=""3511""/><attr id=""3516""/><attr id=""10506""/><attr id=""10508""/><attr id=""10509""/><attr id=""10510""/><attr id=""10511""/><attr id=""3510""/><attr id=""7737""/><attr id=""3511""/><attr id=""3516""/><attr id=""10506""/><attr id=""10508""/><attr id=""10510""/><attr id=""10511""/><attr id=""3510""/><attr id=""3511""/><attr id=""3516""/><attr id=""10506""/><attr id=""10508""/><attr id=""10509""/><attr id=""10510""/><attr id=""10511""/></attributes>"
        txtOutput.Text = ""
    End Sub

    ''' <summary>
    ''' Builds a sample attribute document and checks its recAddress1 entry for a NumbersOnly
    ''' attribute. With this XML the first message shows NumbersOnly="1" and the second shows the
    ''' whole attr element.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dxDOM As New XmlDocument
        Dim str1 As String

        dxDOM.LoadXml("<attributes><attr id=""678""/><attr id=""679"" NumbersOnly=""1""/><attr id=""recAddress1"" NumbersOnly=""1""/><attr id=""recAddress2""/><attr id=""680"" NumbersOnly=""1""/></attributes>")

        str1 = "recAddress1"
        IsAttributePresent(dxDOM, str1, "NumbersOnly")

    End Sub
    ''' <summary>
    ''' Finds the first attr element anywhere in the document whose id equals elementId. It shows
    ''' the named attribute when that attribute is present and non-empty, then shows the element's
    ''' XML. flag is never changed, so the result is False on every path. Any exception, including
    ''' one from reading OuterXml when no element matched, is written to the event log under source
    ''' "GetList ". A failure to write the log is ignored.
    ''' </summary>
    Private Function IsAttributePresent(ByRef xmlDoc As XmlDocument, ByRef elementId As String, ByRef attributeNameToSearch As String) As Boolean
        Dim nd As XmlNode
        Dim att As XmlAttribute

        Dim flag As Boolean = False
        Try

            nd = xmlDoc.SelectSingleNode("descendant::attr[@id='" & elementId & "']")

            If Not nd Is Nothing Then
                att = nd.Attributes(attributeNameToSearch)

                If Not att Is Nothing AndAlso att.Value <> "" Then
                    MessageBox.Show(att.OuterXml)
                End If
            End If

            MessageBox.Show(nd.OuterXml)

        Catch ex As Exception
            Try
                EventLog.WriteEntry("GetList ", ex.Message)
            Catch exx As Exception
            End Try
            Return flag

        Finally
        End Try

        Return flag
    End Function

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim str As String
        str = GetNumbersOnly("23asd-/~!@#$%^^&*()_+}{|[] <>\\,.\\  /|\:;`+-" & vbCrLf & "23asd-/~!@#$%^^&*()_+}{|[] <>\\,.\\  /|\:;`+-")
        txtOutput.Text = str
    End Sub
    ''' <summary>
    ''' Removes every character outside 0-9. Button7's test string has only the digits 2 and 3 on
    ''' each of its two lines, so the result is "2323".
    ''' </summary>
    Private Function GetNumbersOnly(ByVal Value As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(Value, "[^0-9]", String.Empty)

    End Function

    ''' <summary>
    ''' Load sets the endpoint once from the URL box. uxWSUrl_TextChanged is empty, so editing the
    ''' box later does not redirect objWS.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        uxWSUrl.Text = "http://dev3.example/evnovel/iclassservice.svc/iclassservice"
        objWS.Endpoint.Address = New EndpointAddress(uxWSUrl.Text)
        txtPackageID.Text = 22
    End Sub


    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
    ''' <summary>
    ''' The enabled search box supplies the condition, and the first box wins when both are enabled.
    ''' If neither is enabled, the service receives "".
    ''' </summary>
    Private Function GetSearchCondition() As String
        Dim strTmp As String = ""
        If txtSearchDetails.Enabled Then
            strTmp = txtSearchDetails.Text

        ElseIf txtSearchDetails2.Enabled Then
            strTmp = txtSearchDetails2.Text

        End If

        Return strTmp
    End Function

    ''' <summary>
    ''' This handler and Button3_Click each enable exactly one search box. This is how a condition
    ''' is chosen again after RadioButton2 or RadioButton3 disabled both boxes.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        txtSearchDetails2.Enabled = False
        txtSearchDetails.Enabled = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        txtSearchDetails2.Enabled = True
        txtSearchDetails.Enabled = False
    End Sub

    Private Sub uxWSUrl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxWSUrl.TextChanged

    End Sub

    ''' <summary>
    ''' Starts three batch jobs for package 22 with the ID list "123,456,789", then asks for the
    ''' status of batch "39". Each call overwrites strResult, so only the status reply reaches
    ''' txtOutput.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strResult As String
        strResult = objWS.CreateAppCustomRecGridBatch("SERVICE_USER", "SERVICE_PASSWORD", 22, "123,456,789", "Some Convention", True)

        strResult = objWS.CreateAppImagesBatch("SERVICE_USER", "SERVICE_PASSWORD", 22, "123,456,789", "document template", "File Naming Convention", True)
        strResult = objWS.CreateRecImagesBatch("SERVICE_USER", "SERVICE_PASSWORD", 22, "123,456,789", "Document template", "File Naming Convention", True)
        strResult = objWS.GetImageBatchStatus("SERVICE_USER", "SERVICE_PASSWORD", 22, "39")
        txtOutput.Text = strResult
    End Sub
End Class
