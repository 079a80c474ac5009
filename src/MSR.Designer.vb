Option Strict On
Option Explicit On

Imports System


'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
Friend Class MSR
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        MyBase.New
    End Sub
    
    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("PromotionManager.MSR", GetType(MSR).Assembly)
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
        Set
            resourceCulture = value
        End Set
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend Shared ReadOnly Property promo_msr_text() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("promo_msr_text", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend Shared ReadOnly Property SubTitle() As String
        Get
            Return ResourceManager.GetString("SubTitle", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend Shared ReadOnly Property TellMeMoreLink() As String
        Get
            Return ResourceManager.GetString("TellMeMoreLink", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend Shared ReadOnly Property Text1() As String
        Get
            Return ResourceManager.GetString("Text1", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend Shared ReadOnly Property Text2() As String
        Get
            Return ResourceManager.GetString("Text2", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend Shared ReadOnly Property Text3() As String
        Get
            Return ResourceManager.GetString("Text3", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend Shared ReadOnly Property Text4() As String
        Get
            Return ResourceManager.GetString("Text4", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend Shared ReadOnly Property Text5() As String
        Get
            Return ResourceManager.GetString("Text5", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized string.
    '''</summary>
    Friend Shared ReadOnly Property Title() As String
        Get
            Return ResourceManager.GetString("Title", resourceCulture)
        End Get
    End Property
End Class
