' Marker attribute with no data, allowed on methods only, not classes.
Namespace MethodAttributes
<AttributeUsage(AttributeTargets.Method)> _
Class MethodOnlyAttribute
    Inherits Attribute
End Class
End Namespace
