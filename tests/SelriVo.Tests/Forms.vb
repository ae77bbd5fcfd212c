Imports System.Reflection

' Windows Forms under Mono takes one form at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows the program's forms as a user meets them: started as My.Application starts them, with
''' the iClass stand-in started once for the whole run. http_proxy points at the stand-in, so
''' Form2's fixed dev host reaches it too.
''' </summary>
Module Forms

    Public Const StandIn As String = "http://localhost:8731/iclassservice.svc"

    Private ReadOnly Started As New Lazy(Of Boolean)(
        Function()
            WindowsFormsSynchronizationContext.AutoInstall = False
            Environment.SetEnvironmentVariable("http_proxy", "http://localhost:8731")
            IClassStandIn.Program.Start()
            Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "selrivo-tests")).FullName
            Return True
        End Function)

    Public Function Show(Of T As {Form, New})() As T
        Dim unused = Started.Value
        Dim form As New T()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Public Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Public Sub Check(ByVal form As Form, ByVal name As String)
        Find(Of RadioButton)(form, name).Checked = True
    End Sub

    Public Sub Click(ByVal form As Form, ByVal name As String)
        Find(Of Button)(form, name).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks a button and closes each message box the click shows; returns how many it showed.
    ''' </summary>
    Public Function ClickClosingBoxes(ByVal form As Form, ByVal name As String) As Integer
        Dim shown = 0
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                                            shown += 1
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            Click(form, name)
        End Using
        Return shown
    End Function

    Public Function Text(ByVal form As Form, ByVal name As String) As String
        Return Find(Of Control)(form, name).Text
    End Function

    Public Sub Type(ByVal form As Form, ByVal name As String, ByVal value As String)
        Find(Of Control)(form, name).Text = value
    End Sub

    ''' <summary>
    ''' The service client a form holds in its objWS field.
    ''' </summary>
    Public Function Client(ByVal form As Form) As Object
        Return form.GetType().GetField("objWS", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

End Module
