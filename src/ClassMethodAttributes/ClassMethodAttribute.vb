' Marker attribute with no members, allowed only on methods and classes.
Namespace ClassMethodAttributes
<AttributeUsage(AttributeTargets.Method Or AttributeTargets.Class)> _
Class ClassMethodAttribute
    Inherits Attribute
End Class
End Namespace
