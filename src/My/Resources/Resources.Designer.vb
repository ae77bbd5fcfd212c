Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SelriVo.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property create_applicant() As String
            Get
                Return ResourceManager.GetString("create_applicant", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property create_schoolofficial() As String
            Get
                Return ResourceManager.GetString("create_schoolofficial", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property create_student_counselor_rel() As String
            Get
                Return ResourceManager.GetString("create_student_counselor_rel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property create_student_teacher_rel() As String
            Get
                Return ResourceManager.GetString("create_student_teacher_rel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GetRecords_Admissions_AttributeXml() As String
            Get
                Return ResourceManager.GetString("GetRecords_Admissions_AttributeXml", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GetRecords_Admissions_SearchXml() As String
            Get
                Return ResourceManager.GetString("GetRecords_Admissions_SearchXml", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GetRecords_schoolForm_AttributeXml() As String
            Get
                Return ResourceManager.GetString("GetRecords_schoolForm_AttributeXml", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property GetRecords_SchoolForm_SearchXML() As String
            Get
                Return ResourceManager.GetString("GetRecords_SchoolForm_SearchXML", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property submit_records() As String
            Get
                Return ResourceManager.GetString("submit_records", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property UnAssign_SchoolOfficial() As String
            Get
                Return ResourceManager.GetString("UnAssign_SchoolOfficial", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property update_applicant() As String
            Get
                Return ResourceManager.GetString("update_applicant", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property update_schoolform() As String
            Get
                Return ResourceManager.GetString("update_schoolform", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property update_schoolofficial() As String
            Get
                Return ResourceManager.GetString("update_schoolofficial", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
