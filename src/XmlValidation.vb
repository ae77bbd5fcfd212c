Imports System.Xml
Imports System.Xml.Schema
Imports System.IO

Public Class XmlValidation

    Private strXmlData As String
    Private strSchema As String
    Private strTargetNameSpace As String
    Private strValidationError As String = ""

    ''' <summary>
    ''' Holds the last message only, since each event overwrites the one before. Empty means valid.
    ''' </summary>
    Public ReadOnly Property GetError() As Object
        Get
            Return strValidationError
        End Get
    End Property

    Public Sub New(ByVal strXmlData As String, ByVal strSchema As String, Optional ByVal strTargetNameSpace As String = "")
        Me.strXmlData = strXmlData
        Me.strSchema = strSchema
        Me.strTargetNameSpace = strTargetNameSpace
    End Sub
    '/ <summary>
    '/ This is the Main function that validates the XML against the Schema
    '/ </summary>
    '/ <returns>Returns false if the XML is not valid</returns>
    Public Function ValidateXml() As Boolean
        Dim xmlDoc As New XmlDocument()
        Dim eventHandler As System.Xml.Schema.ValidationEventHandler

        eventHandler = AddressOf ValidationEventHandler

        ' With no resolver, no external DTD or entity is fetched while loading.
        xmlDoc.XmlResolver = Nothing
        ' Malformed XML throws here instead of being reported through GetError.
        xmlDoc.Load(New StringReader(strXmlData))
        Dim schemaReader As New XmlTextReader(New StringReader(strSchema))
        ' The schema reader also resolves no external resources.
        schemaReader.XmlResolver = Nothing
        xmlDoc.Schemas.Add(strTargetNameSpace, schemaReader)
        xmlDoc.Validate(eventHandler)
        ' A warning also sets the message, so it makes this return False too.
        If strValidationError = "" Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Handles the Exception if any
    ''' </summary>
    ''' <param name="sender">object that raised the exception</param>
    ''' <param name="e">Xml Exception</param>
    Private Sub ValidationEventHandler(ByVal sender As Object, ByVal e As System.Xml.Schema.ValidationEventArgs)
        Select Case e.Severity
            Case XmlSeverityType.Error
                strValidationError = "Error: " & e.Message
            Case XmlSeverityType.Warning
                strValidationError = "Warning: " & e.Message
        End Select
    End Sub
End Class
