' Windows form code that loads an XML file into a string and builds a query XML string and an
' attribute-list XML string alongside a service client proxy.
Imports System.Xml


Public Class Form1
    ''' <summary>
    ''' Runs for the Invoke button and also when Enter is pressed, because the form's AcceptButton
    ''' is btnInvoke.
    ''' </summary>
    Private Sub btnInvoke_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoke.Click
        Dim strUserName, strPassword As String
        strUserName = "testuser"
        strPassword = "<password>"
    End Sub
    Private Sub CreateRecords()

    End Sub
    Private Sub UpdateRecords()

    End Sub

    ''' <summary>
    ''' The file is parsed into an XmlDocument and OuterXml is returned, so the result is the
    ''' re-serialized markup rather than the raw file text; a missing file or malformed XML throws
    ''' from Load uncaught.
    ''' </summary>
    Public Function LoadXMLData(ByVal strXMLFilePath As String) As String
        Dim objXMLDoc As New XmlDocument()
        objXMLDoc.Load(strXMLFilePath)
        Return objXMLDoc.OuterXml
    End Function

    Private Sub GetRecords()
        Dim proxy As New AYWSIClass.IClassServiceClient

        Dim strUserName, strPassword, strQuerryXML, strAttributeXML As String
        strUserName = "testuser"
        strPassword = "<password>"
        ' The query holds two operation elements sharing one id, each comparing a question with EQ
        ' against a value.
        strQuerryXML = " <sql>  <query>    <operation id=""AllPkgTypes"">      <question>userID</question>      <operator>EQ</operator>      <value>ap001</value>    </operation>    <operation id=""AllPkgTypes"">      <question>password</question>      <operator>EQ</operator>      <value>test123</value>    </operation>  </query></sql>"
        ' Every attr element here sets useCode to 1.
        strAttributeXML = "<attributes><attr id=""-61"" useCode=""1"" /><attr id=""-60"" useCode=""1"" /><attr id=""1"" useCode=""1"" /><attr id=""3"" useCode=""1"" /><attr id=""8"" useCode=""1"" /><attr id=""5"" useCode=""1"" /><attr id=""83"" useCode=""1"" /><attr id=""104"" useCode=""1"" /></attributes>"

    End Sub
End Class
