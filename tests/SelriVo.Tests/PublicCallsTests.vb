Imports SelriVo

Public Class PublicCallsTests

    ''' <summary>
    ''' The schema accepts only a batch element with a required id attribute of type xs:int.
    ''' </summary>
    Private Const Schema As String =
        "<xs:schema xmlns:xs='http://www.w3.org/2001/XMLSchema'>" &
        "<xs:element name='batch'><xs:complexType><xs:attribute name='id' type='xs:int' use='required' /></xs:complexType></xs:element>" &
        "</xs:schema>"

    <Fact>
    Public Sub ValidateXmlAcceptsFittingXmlAndNamesTheError()
        Assert.True(New XmlValidation("<batch id='7' />", Schema).ValidateXml())
        Dim validation As New XmlValidation("<batch id='seven' />", Schema)
        ' The value seven is not an xs:int, so validation fails.
        Assert.False(validation.ValidateXml())
        Assert.StartsWith("Error: ", validation.GetError)
    End Sub

    <Fact>
    Public Sub LoadXmlDataReturnsTheFileAndThrowsWhenMissing()
        Dim path = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, "<searchDetails><field id='recCreatedDate' /></searchDetails>")
        Using form = Show(Of Form1)()
            ' The file uses single quotes but the expected text has double quotes, so LoadXMLData
            ' returns reserialized XML rather than the raw file text.
            Assert.Equal("<searchDetails><field id=""recCreatedDate"" /></searchDetails>", form.LoadXMLData(path))
            IO.File.Delete(path)
            ' The file is now deleted, and ThrowsAny also accepts IOException subclasses such as
            ' FileNotFoundException.
            Assert.ThrowsAny(Of IO.IOException)(Function() form.LoadXMLData(path))
        End Using
    End Sub

End Class
