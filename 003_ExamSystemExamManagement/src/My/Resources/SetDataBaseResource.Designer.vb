Namespace My.Resources

    '''<summary>
    '''  一个强类型的资源类，用于查找本地化的字符串等。
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")> _
    Friend Class SetDataBaseResource

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
        End Sub

        '''<summary>
        '''  返回此类使用的缓存 ResourceManager 实例。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ExamSystem.ExamManagement.SetDataBaseResource", GetType(SetDataBaseResource).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  使用此强类型资源类，为所有资源查找
        '''  重写当前线程的 CurrentUICulture 属性。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property ContentText() As String
            Get
                Return ResourceManager.GetString("ContentText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ContentTextDEL() As String
            Get
                Return ResourceManager.GetString("ContentTextDEL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FooterText() As String
            Get
                Return ResourceManager.GetString("FooterText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FooterTextDEL() As String
            Get
                Return ResourceManager.GetString("FooterTextDEL", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HeaderText() As String
            Get
                Return ResourceManager.GetString("HeaderText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HeaderTextDEL() As String
            Get
                Return ResourceManager.GetString("HeaderTextDEL", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
