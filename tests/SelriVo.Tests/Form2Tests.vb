Imports SelriVo

''' <summary>
''' Every test gets Form2 from Forms.Show, which starts IClassStandIn and sets http_proxy before the
''' form loads. Form2 therefore reaches IClassStandIn even though its address box keeps the dev
''' host.
''' </summary>
Public Class Form2Tests

    <Fact>
    Public Sub OpensWithPackage22AndItsDevUrl()
        Using form = Show(Of Form2)()
            Assert.Equal("22", Text(form, "txtPackageID"))
            ' The path in this address is the third one Program.Start opens, so the form's calls
            ' reach that endpoint through the proxy.
            Assert.Equal("http://dev3.example/evnovel/iclassservice.svc/iclassservice", Text(form, "uxWSUrl"))
        End Using
    End Sub

    ''' <summary>
    ''' RadioButton2 loads the sample for the call under test. Button1 and Button3 each pick the
    ''' search box that Button4 then sends, so the same call returns one surname after Button1 and
    ''' the other after Button3. The paired Contains and DoesNotContain checks prove the two result
    ''' sets don't overlap.
    ''' </summary>
    <Fact>
    Public Sub UseThisChoosesTheSearchBoxSent()
        Using form = Show(Of Form2)()
            Check(form, "RadioButton2")
            Click(form, "Button1")
            Click(form, "Button4")
            Assert.Contains("Garcia", Text(form, "txtOutput"))
            Assert.DoesNotContain("Chen", Text(form, "txtOutput"))
            Click(form, "Button3")
            Click(form, "Button4")
            Assert.Contains("Chen", Text(form, "txtOutput"))
            Assert.DoesNotContain("Garcia", Text(form, "txtOutput"))
        End Using
    End Sub

    <Fact>
    Public Sub EachCallShowsItsReply()
        Using form = Show(Of Form2)()
            Check(form, "RadioButton1")
            Click(form, "Button2")
            ' The expected text has no whitespace between elements because Records writes its
            ' reply with formatting disabled. Form2 shows that string as it arrives, unlike
            ' FormForTesters, whose reply test expects indented lines.
            Assert.StartsWith("<records count=""1""><record><attr id=""recFirstName"">Laura</attr><attr id=""recLastName"">Brooks</attr>", Text(form, "txtOutput"))
            Check(form, "RadioButton3")
            Click(form, "Button1")
            Click(form, "Button5")
            Assert.StartsWith("<records count=""1""><record><attr id=""recEmail"">lbrooks@school.example</attr><attr id=""appEmail"">student1336@mail.example</attr><attr id=""applicantID"">1336</attr><attr id=""recSubmittedDate"">3102008</attr>", Text(form, "txtOutput"))
            Check(form, "RadioButton2")
            Click(form, "Button4")
            ' The attribute ids here are plain numbers, and each record lists them in the order
            ' the attributes box asks for them. Attr copies the field text as it is, because no
            ' onlyNumbers='1' is set.
            Assert.Equal("<records count=""2""><record><attr id=""678"">Male</attr><attr id=""673"">Garcia</attr><attr id=""675"">Daniel</attr></record><record><attr id=""678"">Male</attr><attr id=""673"">Chen</attr><attr id=""675"">Wei</attr></record></records>", Text(form, "txtOutput"))
        End Using
    End Sub

    ''' <summary>
    ''' "23a" can't become the Integer packageId the contract takes. The form shows exactly one box,
    ''' moves focus to the package box and leaves the output empty, which shows that no call went
    ''' out.
    ''' </summary>
    <Fact>
    Public Sub NonNumericPackageIdIsNamedWithoutACall()
        Using form = Show(Of Form2)()
            Check(form, "RadioButton1")
            Type(form, "txtPackageID", "23a")
            Assert.Equal(1, ClickClosingBoxes(form, "Button2"))
            Assert.Same(Find(Of Control)(form, "txtPackageID"), form.ActiveControl)
            Assert.Equal("", Text(form, "txtOutput"))
        End Using
    End Sub

End Class
