''' <summary>
''' Reads each attribute type's AttributeUsage by reflection and checks that its allowed targets
''' equal the expected flag combination exactly, so an extra or missing target fails.
''' </summary>
Public Class AttributeTests
    Private Shared Function ValidOn(attributeType As Type) As AttributeTargets
        ' If a type has no AttributeUsage, GetCustomAttribute gives Nothing and reading ValidOn
        ' throws, so the test errors instead of comparing.
        Return DirectCast(Attribute.GetCustomAttribute(attributeType, GetType(AttributeUsageAttribute)), AttributeUsageAttribute).ValidOn
    End Function

    <Fact>
    Public Sub EachAttributeAllowsTheTargetsItsSummaryStates()
        Assert.Equal(AttributeTargets.Method Or AttributeTargets.Class, ValidOn(GetType(ClassMethodAttributes.ClassMethodAttribute)))
        Assert.Equal(AttributeTargets.Method, ValidOn(GetType(MethodAttributes.MethodOnlyAttribute)))
        Assert.Equal(AttributeTargets.Method Or AttributeTargets.Constructor Or AttributeTargets.Class Or AttributeTargets.Struct,
                     ValidOn(GetType(SettingsUi.ClassStructMethodAttribute)))
    End Sub
End Class
