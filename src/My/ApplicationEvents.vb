Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' "FormPrint" or "Form2" as the first argument opens that form; with none, FormForTesters.
        ''' The forms call the service on their own thread and wait there for the reply. Mono's HTTP
        ''' client hands its completions to the caller's synchronization context, so the forms run
        ''' without the one Windows Forms would install, or a call can wait on itself until it times
        ''' out.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            System.Windows.Forms.WindowsFormsSynchronizationContext.AutoInstall = False
            If e.CommandLine.Count = 0 Then Exit Sub
            Select Case e.CommandLine(0)
                Case "FormPrint"
                    Me.MainForm = Global.SelriVo.FormPrint
                Case "Form2"
                    Me.MainForm = Global.SelriVo.Form2
            End Select
        End Sub

    End Class

End Namespace
