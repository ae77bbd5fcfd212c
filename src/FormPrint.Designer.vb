<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPrint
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
        Me.uxCreateAppImages = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.uxOutput = New System.Windows.Forms.TextBox
        Me.uxGetImageJobStatus = New System.Windows.Forms.Button
        Me.uxCreateRecImages = New System.Windows.Forms.Button
        Me.uxCreateRecGridImages = New System.Windows.Forms.Button
        Me.uxCreateUploadImages = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.uxJobID = New System.Windows.Forms.TextBox
        Me.uxUploadQuestionIDs = New System.Windows.Forms.TextBox
        Me.uxCreateTiff = New System.Windows.Forms.CheckBox
        Me.uxFileNamingConvention = New System.Windows.Forms.TextBox
        Me.uxPDFFile = New System.Windows.Forms.TextBox
        Me.uxRecPackageID = New System.Windows.Forms.TextBox
        Me.uxAppPackageID = New System.Windows.Forms.TextBox
        Me.uxPassword = New System.Windows.Forms.TextBox
        Me.uxUserName = New System.Windows.Forms.TextBox
        Me.uxWSUrl = New System.Windows.Forms.TextBox
        Me.uxAppIDs = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'uxCreateAppImages
        '
        Me.uxCreateAppImages.Location = New System.Drawing.Point(114, 271)
        Me.uxCreateAppImages.Name = "uxCreateAppImages"
        Me.uxCreateAppImages.Size = New System.Drawing.Size(128, 23)
        Me.uxCreateAppImages.TabIndex = 3
        Me.uxCreateAppImages.Text = "Create App Image Job"
        Me.uxCreateAppImages.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(30, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Web Service URL"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 382)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Output"
        '
        'uxOutput
        '
        Me.uxOutput.Location = New System.Drawing.Point(12, 398)
        Me.uxOutput.Multiline = True
        Me.uxOutput.Name = "uxOutput"
        Me.uxOutput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.uxOutput.Size = New System.Drawing.Size(634, 153)
        Me.uxOutput.TabIndex = 10
        '
        'uxGetImageJobStatus
        '
        Me.uxGetImageJobStatus.Location = New System.Drawing.Point(228, 347)
        Me.uxGetImageJobStatus.Name = "uxGetImageJobStatus"
        Me.uxGetImageJobStatus.Size = New System.Drawing.Size(97, 23)
        Me.uxGetImageJobStatus.TabIndex = 8
        Me.uxGetImageJobStatus.Text = "Get Job Status"
        Me.uxGetImageJobStatus.UseVisualStyleBackColor = True
        '
        'uxCreateRecImages
        '
        Me.uxCreateRecImages.Location = New System.Drawing.Point(251, 271)
        Me.uxCreateRecImages.Name = "uxCreateRecImages"
        Me.uxCreateRecImages.Size = New System.Drawing.Size(128, 23)
        Me.uxCreateRecImages.TabIndex = 4
        Me.uxCreateRecImages.Text = "Create Rec Image Job"
        Me.uxCreateRecImages.UseVisualStyleBackColor = True
        '
        'uxCreateRecGridImages
        '
        Me.uxCreateRecGridImages.Location = New System.Drawing.Point(394, 271)
        Me.uxCreateRecGridImages.Name = "uxCreateRecGridImages"
        Me.uxCreateRecGridImages.Size = New System.Drawing.Size(152, 23)
        Me.uxCreateRecGridImages.TabIndex = 5
        Me.uxCreateRecGridImages.Text = "Create Rec Grid Image Job"
        Me.uxCreateRecGridImages.UseVisualStyleBackColor = True
        '
        'uxCreateUploadImages
        '
        Me.uxCreateUploadImages.Location = New System.Drawing.Point(345, 304)
        Me.uxCreateUploadImages.Name = "uxCreateUploadImages"
        Me.uxCreateUploadImages.Size = New System.Drawing.Size(152, 23)
        Me.uxCreateUploadImages.TabIndex = 7
        Me.uxCreateUploadImages.Text = "Create Upload Image Job"
        Me.uxCreateUploadImages.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(36, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "User Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(217, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "Password"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(30, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 13)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "App Package ID"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(228, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Rec Package ID"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 203)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 13)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "Applicant IDs"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(133, 13)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "Input PDF Template Name"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(286, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(154, 13)
        Me.Label9.TabIndex = 56
        Me.Label9.Text = "Output File Naming Convention"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.uxPassword)
        Me.GroupBox1.Controls.Add(Me.uxUserName)
        Me.GroupBox1.Controls.Add(Me.uxWSUrl)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(60, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(541, 79)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Web Service Options"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.uxCreateTiff)
        Me.GroupBox2.Controls.Add(Me.uxFileNamingConvention)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.uxPDFFile)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.uxRecPackageID)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.uxAppPackageID)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(43, 103)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(575, 83)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Image Creation Options"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(164, 314)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 13)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "Upload Question ID"
        '
        'uxJobID
        '
        Me.uxJobID.Location = New System.Drawing.Point(332, 347)
        Me.uxJobID.Name = "uxJobID"
        Me.uxJobID.Size = New System.Drawing.Size(100, 20)
        Me.uxJobID.TabIndex = 9
        '
        'uxUploadQuestionIDs
        '
        Me.uxUploadQuestionIDs.Location = New System.Drawing.Point(274, 311)
        Me.uxUploadQuestionIDs.Name = "uxUploadQuestionIDs"
        Me.uxUploadQuestionIDs.Size = New System.Drawing.Size(65, 20)
        Me.uxUploadQuestionIDs.TabIndex = 6
        Me.uxUploadQuestionIDs.Text = My.MySettings.Default.UploadQuestionIDs
        '
        'uxCreateTiff
        '
        Me.uxCreateTiff.AutoSize = True
        Me.uxCreateTiff.CheckState = System.Windows.Forms.CheckState.Checked
        Me.uxCreateTiff.Checked = My.MySettings.Default.CreateTiffFile
        Me.uxCreateTiff.Location = New System.Drawing.Point(446, 16)
        Me.uxCreateTiff.Name = "uxCreateTiff"
        Me.uxCreateTiff.Size = New System.Drawing.Size(96, 17)
        Me.uxCreateTiff.TabIndex = 2
        Me.uxCreateTiff.Text = "CreateTiff Files"
        Me.uxCreateTiff.UseVisualStyleBackColor = True
        '
        'uxFileNamingConvention
        '
        Me.uxFileNamingConvention.Location = New System.Drawing.Point(446, 49)
        Me.uxFileNamingConvention.Name = "uxFileNamingConvention"
        Me.uxFileNamingConvention.Size = New System.Drawing.Size(108, 20)
        Me.uxFileNamingConvention.TabIndex = 4
        Me.uxFileNamingConvention.Text = My.MySettings.Default.OutputFileNamingConvention
        '
        'uxPDFFile
        '
        Me.uxPDFFile.Location = New System.Drawing.Point(147, 52)
        Me.uxPDFFile.Name = "uxPDFFile"
        Me.uxPDFFile.Size = New System.Drawing.Size(111, 20)
        Me.uxPDFFile.TabIndex = 3
        Me.uxPDFFile.Text = My.MySettings.Default.InputPDFFileName
        '
        'uxRecPackageID
        '
        Me.uxRecPackageID.Location = New System.Drawing.Point(321, 17)
        Me.uxRecPackageID.Name = "uxRecPackageID"
        Me.uxRecPackageID.Size = New System.Drawing.Size(100, 20)
        Me.uxRecPackageID.TabIndex = 1
        Me.uxRecPackageID.Text = My.MySettings.Default.RecPackageID
        '
        'uxAppPackageID
        '
        Me.uxAppPackageID.Location = New System.Drawing.Point(122, 21)
        Me.uxAppPackageID.Name = "uxAppPackageID"
        Me.uxAppPackageID.Size = New System.Drawing.Size(100, 20)
        Me.uxAppPackageID.TabIndex = 0
        Me.uxAppPackageID.Text = My.MySettings.Default.AppPackageID
        '
        'uxPassword
        '
        Me.uxPassword.Location = New System.Drawing.Point(276, 42)
        Me.uxPassword.Name = "uxPassword"
        Me.uxPassword.Size = New System.Drawing.Size(100, 20)
        Me.uxPassword.TabIndex = 2
        Me.uxPassword.Text = My.MySettings.Default.WSPassword
        '
        'uxUserName
        '
        Me.uxUserName.Location = New System.Drawing.Point(102, 42)
        Me.uxUserName.Name = "uxUserName"
        Me.uxUserName.Size = New System.Drawing.Size(100, 20)
        Me.uxUserName.TabIndex = 1
        Me.uxUserName.Text = My.MySettings.Default.WSUserID
        '
        'uxWSUrl
        '
        Me.uxWSUrl.Location = New System.Drawing.Point(130, 19)
        Me.uxWSUrl.Name = "uxWSUrl"
        Me.uxWSUrl.Size = New System.Drawing.Size(374, 20)
        Me.uxWSUrl.TabIndex = 0
        Me.uxWSUrl.Text = My.MySettings.Default.WSUrl
        '
        'uxAppIDs
        '
        Me.uxAppIDs.Location = New System.Drawing.Point(12, 216)
        Me.uxAppIDs.Multiline = True
        Me.uxAppIDs.Name = "uxAppIDs"
        Me.uxAppIDs.Size = New System.Drawing.Size(634, 42)
        Me.uxAppIDs.TabIndex = 2
        Me.uxAppIDs.Text = My.MySettings.Default.ApplicantIDs
        '
        'FormPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(661, 569)
        Me.Controls.Add(Me.uxUploadQuestionIDs)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.uxAppIDs)
        Me.Controls.Add(Me.uxCreateUploadImages)
        Me.Controls.Add(Me.uxCreateRecGridImages)
        Me.Controls.Add(Me.uxCreateRecImages)
        Me.Controls.Add(Me.uxJobID)
        Me.Controls.Add(Me.uxGetImageJobStatus)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.uxOutput)
        Me.Controls.Add(Me.uxCreateAppImages)
        Me.MaximizeBox = False
        Me.Name = "FormPrint"
        Me.Text = "Image Test"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uxCreateAppImages As System.Windows.Forms.Button
    Friend WithEvents uxWSUrl As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents uxOutput As System.Windows.Forms.TextBox
    Friend WithEvents uxGetImageJobStatus As System.Windows.Forms.Button
    Friend WithEvents uxJobID As System.Windows.Forms.TextBox
    Friend WithEvents uxCreateRecImages As System.Windows.Forms.Button
    Friend WithEvents uxCreateRecGridImages As System.Windows.Forms.Button
    Friend WithEvents uxCreateUploadImages As System.Windows.Forms.Button
    Friend WithEvents uxUserName As System.Windows.Forms.TextBox
    Friend WithEvents uxPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents uxAppPackageID As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents uxRecPackageID As System.Windows.Forms.TextBox
    Friend WithEvents uxAppIDs As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents uxPDFFile As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents uxFileNamingConvention As System.Windows.Forms.TextBox
    Friend WithEvents uxCreateTiff As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents uxUploadQuestionIDs As System.Windows.Forms.TextBox

End Class
