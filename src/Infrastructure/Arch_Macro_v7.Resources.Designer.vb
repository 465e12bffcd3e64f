Namespace Infrastructure
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend NotInheritable Class ResourceStrings
        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        Friend Shared ReadOnly Property GetResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim manager As New Global.System.Resources.ResourceManager("Arch_Macro_v7.Resources", GetType(ResourceStrings).Assembly)
                    resourceMan = manager
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GetBarBitmap() As System.Drawing.Bitmap
            Get
                Dim resourceObject As Object = GetResourceManager.GetObject("bar", resourceCulture)
                Return DirectCast(resourceObject, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GetNewBarBitmap() As System.Drawing.Bitmap
            Get
                Dim resourceObject As Object = GetResourceManager.GetObject("newbar", resourceCulture)
                Return DirectCast(resourceObject, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend Shared ReadOnly Property GetWindowBitmap() As System.Drawing.Bitmap
            Get
                Dim resourceObject As Object = GetResourceManager.GetObject("penceresaydam", resourceCulture)
                Return DirectCast(resourceObject, System.Drawing.Bitmap)
            End Get
        End Property
    End Class
End Namespace
