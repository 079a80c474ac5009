'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Friend Class DialogDisplayControler

    Private Shared resourceMan As Global.System.Resources.ResourceManager

    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    Friend Sub New()
        MyBase.New()
    End Sub

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("PromotionManager.DialogDisplayControler", GetType(DialogDisplayControler).Assembly)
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
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            resourceCulture = value
        End Set
    End Property

    Friend Shared ReadOnly Property AFM() As String
        Get
            Return ResourceManager.GetString("AFM", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property AMC() As String
        Get
            Return ResourceManager.GetString("AMC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property DMC() As String
        Get
            Return ResourceManager.GetString("DMC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property MPT() As String
        Get
            Return ResourceManager.GetString("MPT", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property MSR() As String
        Get
            Return ResourceManager.GetString("MSR", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property MSRPro() As String
        Get
            Return ResourceManager.GetString("MSRPro", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property SEV() As String
        Get
            Return ResourceManager.GetString("SEV", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property SMP() As String
        Get
            Return ResourceManager.GetString("SMP", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property ST() As String
        Get
            Return ResourceManager.GetString("ST", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property VC() As String
        Get
            Return ResourceManager.GetString("VC", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property VEM() As String
        Get
            Return ResourceManager.GetString("VEM", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property VEMExp() As String
        Get
            Return ResourceManager.GetString("VEMExp", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property WCM() As String
        Get
            Return ResourceManager.GetString("WCM", resourceCulture)
        End Get
    End Property
End Class
