<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormForTesters
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtSearchDetails = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtOutput = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.txtAttributes = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.uxWSUrl = New System.Windows.Forms.TextBox
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.Button3 = New System.Windows.Forms.Button
        Me.txtPackageID = New System.Windows.Forms.TextBox
        Me.lblPackageID = New System.Windows.Forms.Label
        Me.getBatchStatus = New System.Windows.Forms.Button
        Me.Clear = New System.Windows.Forms.Button
        Me.cmdProcessJob = New System.Windows.Forms.Button
        Me.txtUserID = New System.Windows.Forms.TextBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rbDevService = New System.Windows.Forms.RadioButton
        Me.rbProductionService = New System.Windows.Forms.RadioButton
        Me.rbQAService = New System.Windows.Forms.RadioButton
        Me.gbImageJobs = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtImageJobOutPutMessage = New System.Windows.Forms.TextBox
        Me.cbCreateTiff = New System.Windows.Forms.CheckBox
        Me.CreateRecImagesBatch = New System.Windows.Forms.Button
        Me.CreateAppImagesBatch = New System.Windows.Forms.Button
        Me.lblFileNamingConvention = New System.Windows.Forms.Label
        Me.lblDocumentTemplate = New System.Windows.Forms.Label
        Me.txtFileNamingConvention = New System.Windows.Forms.TextBox
        Me.txtDocumentTemplate = New System.Windows.Forms.TextBox
        Me.lblApplicantClientIds = New System.Windows.Forms.Label
        Me.txtApplicantClientIds = New System.Windows.Forms.TextBox
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.Button6 = New System.Windows.Forms.Button
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.Button7 = New System.Windows.Forms.Button
        Me.txtBatchID = New System.Windows.Forms.TextBox
        Me.IDLabel = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.gbImageJobs.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtSearchDetails
        '
        Me.txtSearchDetails.Location = New System.Drawing.Point(36, 297)
        Me.txtSearchDetails.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSearchDetails.Multiline = True
        Me.txtSearchDetails.Name = "txtSearchDetails"
        Me.txtSearchDetails.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSearchDetails.Size = New System.Drawing.Size(824, 109)
        Me.txtSearchDetails.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(32, 277)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 17)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Input"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(32, 407)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 17)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "OutPut"
        '
        'txtOutput
        '
        Me.txtOutput.Location = New System.Drawing.Point(36, 553)
        Me.txtOutput.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOutput.Multiline = True
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtOutput.Size = New System.Drawing.Size(824, 201)
        Me.txtOutput.TabIndex = 22
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(373, 17)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(212, 28)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "GetRecProfileRecords"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(373, 54)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(212, 28)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "GetAppSubmittedRecords"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(373, 128)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(212, 28)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "GetRecSubmittedRecords"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(36, 25)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(192, 21)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Load GetRecProfiles XML"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(36, 61)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(254, 21)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Load XML for newly submitted Apps"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(39, 133)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(306, 21)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Load XML for Recs of newly submitted Apps"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'txtAttributes
        '
        Me.txtAttributes.Location = New System.Drawing.Point(36, 429)
        Me.txtAttributes.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAttributes.Multiline = True
        Me.txtAttributes.Name = "txtAttributes"
        Me.txtAttributes.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtAttributes.Size = New System.Drawing.Size(824, 116)
        Me.txtAttributes.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(32, 775)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 17)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Web Service URL"
        '
        'uxWSUrl
        '
        Me.uxWSUrl.Location = New System.Drawing.Point(165, 771)
        Me.uxWSUrl.Margin = New System.Windows.Forms.Padding(4)
        Me.uxWSUrl.Name = "uxWSUrl"
        Me.uxWSUrl.Size = New System.Drawing.Size(608, 22)
        Me.uxWSUrl.TabIndex = 24
        Me.uxWSUrl.Text = "https://webservices.example/iclassservice.svc/iclassservice"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(39, 97)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(266, 21)
        Me.RadioButton4.TabIndex = 2
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Load XML for already submitted Apps"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(373, 91)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(212, 28)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "GetAppSubmittedRecords"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(39, 169)
        Me.RadioButton5.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(318, 21)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Load XML for Recs of already submitted Apps"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(373, 165)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(212, 28)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "GetRecSubmittedRecords"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txtPackageID
        '
        Me.txtPackageID.Location = New System.Drawing.Point(707, 21)
        Me.txtPackageID.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPackageID.Name = "txtPackageID"
        Me.txtPackageID.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtPackageID.Size = New System.Drawing.Size(132, 22)
        Me.txtPackageID.TabIndex = 11
        '
        'lblPackageID
        '
        Me.lblPackageID.AutoSize = True
        Me.lblPackageID.Location = New System.Drawing.Point(613, 23)
        Me.lblPackageID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPackageID.Name = "lblPackageID"
        Me.lblPackageID.Size = New System.Drawing.Size(80, 17)
        Me.lblPackageID.TabIndex = 10
        Me.lblPackageID.Text = "Package ID"
        '
        'getBatchStatus
        '
        Me.getBatchStatus.Location = New System.Drawing.Point(36, 813)
        Me.getBatchStatus.Margin = New System.Windows.Forms.Padding(4)
        Me.getBatchStatus.Name = "getBatchStatus"
        Me.getBatchStatus.Size = New System.Drawing.Size(143, 28)
        Me.getBatchStatus.TabIndex = 25
        Me.getBatchStatus.Text = "GetBatchStatus"
        Me.getBatchStatus.UseVisualStyleBackColor = True
        '
        'Clear
        '
        Me.Clear.Location = New System.Drawing.Point(292, 813)
        Me.Clear.Margin = New System.Windows.Forms.Padding(4)
        Me.Clear.Name = "Clear"
        Me.Clear.Size = New System.Drawing.Size(100, 28)
        Me.Clear.TabIndex = 27
        Me.Clear.Text = "Clear result"
        Me.Clear.UseVisualStyleBackColor = True
        '
        'cmdProcessJob
        '
        Me.cmdProcessJob.Location = New System.Drawing.Point(400, 813)
        Me.cmdProcessJob.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdProcessJob.Name = "cmdProcessJob"
        Me.cmdProcessJob.Size = New System.Drawing.Size(100, 28)
        Me.cmdProcessJob.TabIndex = 26
        Me.cmdProcessJob.Text = "Process Job"
        Me.cmdProcessJob.UseVisualStyleBackColor = True
        Me.cmdProcessJob.Visible = False
        '
        'txtUserID
        '
        Me.txtUserID.Location = New System.Drawing.Point(707, 55)
        Me.txtUserID.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.Size = New System.Drawing.Size(132, 22)
        Me.txtUserID.TabIndex = 13
        Me.txtUserID.Text = "wsuser"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(707, 87)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(132, 22)
        Me.txtPassword.TabIndex = 15
        Me.txtPassword.Text = "YOUR_PASSWORD"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(613, 59)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 17)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "UserID"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(613, 87)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 17)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Password"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbDevService)
        Me.Panel1.Controls.Add(Me.rbProductionService)
        Me.Panel1.Controls.Add(Me.rbQAService)
        Me.Panel1.Location = New System.Drawing.Point(616, 142)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(248, 97)
        Me.Panel1.TabIndex = 16
        '
        'rbDevService
        '
        Me.rbDevService.AutoSize = True
        Me.rbDevService.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDevService.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbDevService.Location = New System.Drawing.Point(4, 60)
        Me.rbDevService.Margin = New System.Windows.Forms.Padding(4)
        Me.rbDevService.Name = "rbDevService"
        Me.rbDevService.Size = New System.Drawing.Size(117, 21)
        Me.rbDevService.TabIndex = 0
        Me.rbDevService.TabStop = True
        Me.rbDevService.Text = "Test on Dev"
        Me.rbDevService.UseVisualStyleBackColor = True
        Me.rbDevService.Visible = False
        '
        'rbProductionService
        '
        Me.rbProductionService.AutoSize = True
        Me.rbProductionService.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbProductionService.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbProductionService.Location = New System.Drawing.Point(4, 32)
        Me.rbProductionService.Margin = New System.Windows.Forms.Padding(4)
        Me.rbProductionService.Name = "rbProductionService"
        Me.rbProductionService.Size = New System.Drawing.Size(167, 21)
        Me.rbProductionService.TabIndex = 2
        Me.rbProductionService.TabStop = True
        Me.rbProductionService.Text = "Test on Production"
        Me.rbProductionService.UseVisualStyleBackColor = True
        '
        'rbQAService
        '
        Me.rbQAService.AutoSize = True
        Me.rbQAService.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbQAService.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbQAService.Location = New System.Drawing.Point(4, 4)
        Me.rbQAService.Margin = New System.Windows.Forms.Padding(4)
        Me.rbQAService.Name = "rbQAService"
        Me.rbQAService.Size = New System.Drawing.Size(111, 21)
        Me.rbQAService.TabIndex = 1
        Me.rbQAService.TabStop = True
        Me.rbQAService.Text = "Test on QA"
        Me.rbQAService.UseVisualStyleBackColor = True
        '
        'gbImageJobs
        '
        Me.gbImageJobs.Controls.Add(Me.Label6)
        Me.gbImageJobs.Controls.Add(Me.txtImageJobOutPutMessage)
        Me.gbImageJobs.Controls.Add(Me.cbCreateTiff)
        Me.gbImageJobs.Controls.Add(Me.CreateRecImagesBatch)
        Me.gbImageJobs.Controls.Add(Me.CreateAppImagesBatch)
        Me.gbImageJobs.Controls.Add(Me.lblFileNamingConvention)
        Me.gbImageJobs.Controls.Add(Me.lblDocumentTemplate)
        Me.gbImageJobs.Controls.Add(Me.txtFileNamingConvention)
        Me.gbImageJobs.Controls.Add(Me.txtDocumentTemplate)
        Me.gbImageJobs.Controls.Add(Me.lblApplicantClientIds)
        Me.gbImageJobs.Controls.Add(Me.txtApplicantClientIds)
        Me.gbImageJobs.Location = New System.Drawing.Point(887, 21)
        Me.gbImageJobs.Margin = New System.Windows.Forms.Padding(4)
        Me.gbImageJobs.Name = "gbImageJobs"
        Me.gbImageJobs.Padding = New System.Windows.Forms.Padding(4)
        Me.gbImageJobs.Size = New System.Drawing.Size(427, 747)
        Me.gbImageJobs.TabIndex = 0
        Me.gbImageJobs.TabStop = False
        Me.gbImageJobs.Text = "Image Jobs"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 389)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 17)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Output Message:"
        '
        'txtImageJobOutPutMessage
        '
        Me.txtImageJobOutPutMessage.Location = New System.Drawing.Point(15, 409)
        Me.txtImageJobOutPutMessage.Margin = New System.Windows.Forms.Padding(4)
        Me.txtImageJobOutPutMessage.Multiline = True
        Me.txtImageJobOutPutMessage.Name = "txtImageJobOutPutMessage"
        Me.txtImageJobOutPutMessage.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtImageJobOutPutMessage.Size = New System.Drawing.Size(403, 203)
        Me.txtImageJobOutPutMessage.TabIndex = 23
        '
        'cbCreateTiff
        '
        Me.cbCreateTiff.AutoSize = True
        Me.cbCreateTiff.Checked = True
        Me.cbCreateTiff.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbCreateTiff.Location = New System.Drawing.Point(15, 241)
        Me.cbCreateTiff.Margin = New System.Windows.Forms.Padding(4)
        Me.cbCreateTiff.Name = "cbCreateTiff"
        Me.cbCreateTiff.Size = New System.Drawing.Size(122, 21)
        Me.cbCreateTiff.TabIndex = 8
        Me.cbCreateTiff.Text = "Create Tiff File"
        Me.cbCreateTiff.UseVisualStyleBackColor = True
        '
        'CreateRecImagesBatch
        '
        Me.CreateRecImagesBatch.Location = New System.Drawing.Point(15, 332)
        Me.CreateRecImagesBatch.Margin = New System.Windows.Forms.Padding(4)
        Me.CreateRecImagesBatch.Name = "CreateRecImagesBatch"
        Me.CreateRecImagesBatch.Size = New System.Drawing.Size(217, 28)
        Me.CreateRecImagesBatch.TabIndex = 7
        Me.CreateRecImagesBatch.Text = "Create Rec Image Job(s)"
        Me.CreateRecImagesBatch.UseVisualStyleBackColor = True
        '
        'CreateAppImagesBatch
        '
        Me.CreateAppImagesBatch.Location = New System.Drawing.Point(15, 284)
        Me.CreateAppImagesBatch.Margin = New System.Windows.Forms.Padding(4)
        Me.CreateAppImagesBatch.Name = "CreateAppImagesBatch"
        Me.CreateAppImagesBatch.Size = New System.Drawing.Size(217, 28)
        Me.CreateAppImagesBatch.TabIndex = 6
        Me.CreateAppImagesBatch.Text = "Create App Image Job(s)"
        Me.CreateAppImagesBatch.UseVisualStyleBackColor = True
        '
        'lblFileNamingConvention
        '
        Me.lblFileNamingConvention.AutoSize = True
        Me.lblFileNamingConvention.Location = New System.Drawing.Point(11, 176)
        Me.lblFileNamingConvention.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFileNamingConvention.Name = "lblFileNamingConvention"
        Me.lblFileNamingConvention.Size = New System.Drawing.Size(161, 17)
        Me.lblFileNamingConvention.TabIndex = 4
        Me.lblFileNamingConvention.Text = "File Naming Convention:"
        '
        'lblDocumentTemplate
        '
        Me.lblDocumentTemplate.AutoSize = True
        Me.lblDocumentTemplate.Location = New System.Drawing.Point(11, 123)
        Me.lblDocumentTemplate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDocumentTemplate.Name = "lblDocumentTemplate"
        Me.lblDocumentTemplate.Size = New System.Drawing.Size(221, 17)
        Me.lblDocumentTemplate.TabIndex = 2
        Me.lblDocumentTemplate.Text = "Document Template (e.g. 22.pdf):"
        '
        'txtFileNamingConvention
        '
        Me.txtFileNamingConvention.Location = New System.Drawing.Point(15, 196)
        Me.txtFileNamingConvention.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFileNamingConvention.Name = "txtFileNamingConvention"
        Me.txtFileNamingConvention.Size = New System.Drawing.Size(389, 22)
        Me.txtFileNamingConvention.TabIndex = 5
        '
        'txtDocumentTemplate
        '
        Me.txtDocumentTemplate.Location = New System.Drawing.Point(15, 144)
        Me.txtDocumentTemplate.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDocumentTemplate.Name = "txtDocumentTemplate"
        Me.txtDocumentTemplate.Size = New System.Drawing.Size(389, 22)
        Me.txtDocumentTemplate.TabIndex = 3
        '
        'lblApplicantClientIds
        '
        Me.lblApplicantClientIds.AutoSize = True
        Me.lblApplicantClientIds.Location = New System.Drawing.Point(11, 26)
        Me.lblApplicantClientIds.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblApplicantClientIds.Name = "lblApplicantClientIds"
        Me.lblApplicantClientIds.Size = New System.Drawing.Size(379, 17)
        Me.lblApplicantClientIds.TabIndex = 0
        Me.lblApplicantClientIds.Text = "ApplicantClientId(s) (Ids should be separated by a comma):"
        '
        'txtApplicantClientIds
        '
        Me.txtApplicantClientIds.Location = New System.Drawing.Point(15, 46)
        Me.txtApplicantClientIds.Margin = New System.Windows.Forms.Padding(4)
        Me.txtApplicantClientIds.Multiline = True
        Me.txtApplicantClientIds.Name = "txtApplicantClientIds"
        Me.txtApplicantClientIds.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtApplicantClientIds.Size = New System.Drawing.Size(384, 69)
        Me.txtApplicantClientIds.TabIndex = 1
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(39, 205)
        Me.RadioButton6.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(292, 21)
        Me.RadioButton6.TabIndex = 28
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Load XML for Application Printing Options"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(373, 202)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(212, 28)
        Me.Button6.TabIndex = 29
        Me.Button6.Text = "GetApplicationPdf"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(39, 241)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(292, 21)
        Me.RadioButton7.TabIndex = 30
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Load XML for Application Printing Options"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(373, 239)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(212, 28)
        Me.Button7.TabIndex = 31
        Me.Button7.Text = "GetApplicationPdfByte"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'txtBatchID
        '
        Me.txtBatchID.Location = New System.Drawing.Point(252, 816)
        Me.txtBatchID.Name = "txtBatchID"
        Me.txtBatchID.Size = New System.Drawing.Size(33, 22)
        Me.txtBatchID.TabIndex = 32
        '
        'IDLabel
        '
        Me.IDLabel.AutoSize = True
        Me.IDLabel.Location = New System.Drawing.Point(181, 819)
        Me.IDLabel.Name = "IDLabel"
        Me.IDLabel.Size = New System.Drawing.Size(65, 17)
        Me.IDLabel.TabIndex = 33
        Me.IDLabel.Text = "Batch ID:"
        '
        'FormForTesters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1332, 854)
        Me.Controls.Add(Me.IDLabel)
        Me.Controls.Add(Me.txtBatchID)
        Me.Controls.Add(Me.RadioButton7)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.RadioButton6)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.gbImageJobs)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtUserID)
        Me.Controls.Add(Me.cmdProcessJob)
        Me.Controls.Add(Me.Clear)
        Me.Controls.Add(Me.getBatchStatus)
        Me.Controls.Add(Me.lblPackageID)
        Me.Controls.Add(Me.txtPackageID)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.uxWSUrl)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtAttributes)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtSearchDetails)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtOutput)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormForTesters"
        Me.Text = "Form for Testing"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.gbImageJobs.ResumeLayout(False)
        Me.gbImageJobs.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSearchDetails As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtOutput As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents txtAttributes As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents uxWSUrl As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents txtPackageID As System.Windows.Forms.TextBox
    Friend WithEvents lblPackageID As System.Windows.Forms.Label
    Friend WithEvents getBatchStatus As System.Windows.Forms.Button
    Friend WithEvents Clear As System.Windows.Forms.Button
    Friend WithEvents cmdProcessJob As System.Windows.Forms.Button
    Friend WithEvents txtUserID As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rbDevService As System.Windows.Forms.RadioButton
    Friend WithEvents rbProductionService As System.Windows.Forms.RadioButton
    Friend WithEvents rbQAService As System.Windows.Forms.RadioButton
    Friend WithEvents gbImageJobs As System.Windows.Forms.GroupBox
    Friend WithEvents CreateRecImagesBatch As System.Windows.Forms.Button
    Friend WithEvents CreateAppImagesBatch As System.Windows.Forms.Button
    Friend WithEvents lblFileNamingConvention As System.Windows.Forms.Label
    Friend WithEvents lblDocumentTemplate As System.Windows.Forms.Label
    Friend WithEvents txtFileNamingConvention As System.Windows.Forms.TextBox
    Friend WithEvents txtDocumentTemplate As System.Windows.Forms.TextBox
    Friend WithEvents lblApplicantClientIds As System.Windows.Forms.Label
    Friend WithEvents txtApplicantClientIds As System.Windows.Forms.TextBox
    Friend WithEvents cbCreateTiff As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtImageJobOutPutMessage As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents txtBatchID As System.Windows.Forms.TextBox
    Friend WithEvents IDLabel As System.Windows.Forms.Label

End Class
