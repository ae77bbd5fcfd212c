''' <summary>
''' Sends image-batch requests to a WCF service and shows each returned string in uxOutput. Each
''' button handler passes the credentials, package ID and other box values to one call on the shared
''' client objWS. Validating uxWSUrl can replace that client, so later clicks reach the new address.
''' </summary>
Public Class FormPrint

    ''' <summary>
    ''' One client, built from the "IClassService1" endpoint configuration, serves every handler.
    ''' </summary>
    Dim objWS As New ProdAYWSIClass.IClassServiceClient("IClassService1")

    Private Sub uxCreateAppImages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxCreateAppImages.Click
        ' The last argument follows the TIFF checkbox, while the other create handlers fix it to
        ' True.
        uxOutput.Text = objWS.CreateAppImagesBatch(uxUserName.Text, uxPassword.Text, uxAppPackageID.Text, uxAppIDs.Text, uxPDFFile.Text, uxFileNamingConvention.Text, uxCreateTiff.Checked)

    End Sub

    Private Sub uxGetImageJobStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxGetImageJobStatus.Click
        uxOutput.Text = objWS.GetImageBatchStatus(uxUserName.Text, uxPassword.Text, uxAppPackageID.Text, uxJobID.Text)
    End Sub

    Private Sub uxCreateRecImages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxCreateRecImages.Click
        uxOutput.Text = objWS.CreateRecImagesBatch(uxUserName.Text, uxPassword.Text, uxRecPackageID.Text, uxAppIDs.Text, uxPDFFile.Text, uxFileNamingConvention.Text, True)
    End Sub

    Private Sub uxCreateRecGridImages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxCreateRecGridImages.Click
        uxOutput.Text = objWS.CreateAppCustomRecGridBatch(uxUserName.Text, uxPassword.Text, uxAppPackageID.Text, uxAppIDs.Text, uxFileNamingConvention.Text, True)

    End Sub

    Private Sub uxCreateUploadImages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxCreateUploadImages.Click
        ' Reuses CreateAppImagesBatch, passing uxUploadQuestionIDs where the handler above passes
        ' uxPDFFile.
        uxOutput.Text = objWS.CreateAppImagesBatch(uxUserName.Text, uxPassword.Text, uxAppPackageID.Text, uxAppIDs.Text, uxUploadQuestionIDs.Text, uxFileNamingConvention.Text, True)
    End Sub

    Private Sub uxWSUrl_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uxWSUrl.Validated
        ' An invalid URI is reported in the output box, and the previous address stays in use. A
        ' client keeps the address of its first call, so a new address after that takes a new client.
        Try
            Dim address As New System.ServiceModel.EndpointAddress(uxWSUrl.Text)
            ' A client with the same URI is kept as it is.
            If objWS.State <> System.ServiceModel.CommunicationState.Created AndAlso address.Uri <> objWS.Endpoint.Address.Uri Then
                objWS.Abort()
                objWS = New ProdAYWSIClass.IClassServiceClient("IClassService1", address)
            End If
            ' For a freshly built client this sets the same address again.
            objWS.Endpoint.Address = address
        Catch ex As UriFormatException
            uxOutput.Text = ex.Message
        End Try
    End Sub
End Class
