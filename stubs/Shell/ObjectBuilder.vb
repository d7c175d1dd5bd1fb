' Stand-in for ObjectBuilder (Microsoft.Practices.ObjectBuilder), which no registry serves: only the
' attribute that the module uses.
Namespace Microsoft.Practices.ObjectBuilder

    ''' <summary>
    ''' Marks the constructor that the builder uses.
    ''' </summary>
    <AttributeUsage(AttributeTargets.Constructor)> _
    Public Class InjectionConstructorAttribute
        Inherits Attribute
    End Class

End Namespace
