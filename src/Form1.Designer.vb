<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.btnInvoke = New System.Windows.Forms.Button
        Me.tbRemoteURL = New System.Windows.Forms.TextBox
        Me.tbLocalURL = New System.Windows.Forms.TextBox
        Me.rbRemote = New System.Windows.Forms.RadioButton
        Me.rbLocal = New System.Windows.Forms.RadioButton
        Me.tbResult = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'btnInvoke
        '
        Me.btnInvoke.Location = New System.Drawing.Point(238, 142)
        Me.btnInvoke.Name = "btnInvoke"
        Me.btnInvoke.Size = New System.Drawing.Size(54, 24)
        Me.btnInvoke.TabIndex = 0
        Me.btnInvoke.Text = "Invoke"
        Me.btnInvoke.UseVisualStyleBackColor = True
        '
        'tbRemoteURL
        '
        Me.tbRemoteURL.Location = New System.Drawing.Point(41, 42)
        Me.tbRemoteURL.Name = "tbRemoteURL"
        Me.tbRemoteURL.Size = New System.Drawing.Size(448, 20)
        Me.tbRemoteURL.TabIndex = 1
        Me.tbRemoteURL.Text = "http://webservices.example/evnovel.svc"
        '
        'tbLocalURL
        '
        Me.tbLocalURL.Location = New System.Drawing.Point(41, 102)
        Me.tbLocalURL.Name = "tbLocalURL"
        Me.tbLocalURL.Size = New System.Drawing.Size(448, 20)
        Me.tbLocalURL.TabIndex = 2
        Me.tbLocalURL.Text = "http://localhost/evnovel/evnovel.svc"
        '
        'rbRemote
        '
        Me.rbRemote.AutoSize = True
        Me.rbRemote.Location = New System.Drawing.Point(41, 19)
        Me.rbRemote.Name = "rbRemote"
        Me.rbRemote.Size = New System.Drawing.Size(62, 17)
        Me.rbRemote.TabIndex = 5
        Me.rbRemote.Text = "Remote"
        Me.rbRemote.UseVisualStyleBackColor = True
        '
        'rbLocal
        '
        Me.rbLocal.AutoSize = True
        Me.rbLocal.Checked = True
        Me.rbLocal.Location = New System.Drawing.Point(41, 79)
        Me.rbLocal.Name = "rbLocal"
        Me.rbLocal.Size = New System.Drawing.Size(51, 17)
        Me.rbLocal.TabIndex = 6
        Me.rbLocal.TabStop = True
        Me.rbLocal.Text = "Local"
        Me.rbLocal.UseVisualStyleBackColor = True
        '
        'tbResult
        '
        Me.tbResult.Location = New System.Drawing.Point(41, 182)
        Me.tbResult.Multiline = True
        Me.tbResult.Name = "tbResult"
        Me.tbResult.Size = New System.Drawing.Size(440, 370)
        Me.tbResult.TabIndex = 7
        '
        'Form1
        '
        Me.AcceptButton = Me.btnInvoke
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(530, 583)
        Me.Controls.Add(Me.tbResult)
        Me.Controls.Add(Me.rbLocal)
        Me.Controls.Add(Me.rbRemote)
        Me.Controls.Add(Me.tbLocalURL)
        Me.Controls.Add(Me.tbRemoteURL)
        Me.Controls.Add(Me.btnInvoke)
        Me.Name = "Form1"
        Me.Text = "AY Web Services Test"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnInvoke As System.Windows.Forms.Button
    Friend WithEvents tbRemoteURL As System.Windows.Forms.TextBox
    Friend WithEvents tbLocalURL As System.Windows.Forms.TextBox
    Friend WithEvents rbRemote As System.Windows.Forms.RadioButton
    Friend WithEvents rbLocal As System.Windows.Forms.RadioButton
    Friend WithEvents tbResult As System.Windows.Forms.TextBox

End Class
