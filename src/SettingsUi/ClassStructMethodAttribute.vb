' Sealed, assembly-internal marker attribute for methods, constructors, classes and structures.
Namespace SettingsUi
<AttributeUsage(AttributeTargets.Method Or AttributeTargets.Constructor Or AttributeTargets.Class Or AttributeTargets.Struct)> _
Friend NotInheritable Class ClassStructMethodAttribute
    Inherits Attribute
End Class
End Namespace
