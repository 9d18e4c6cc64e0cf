' Stand-in for ObjectBuilder (Microsoft.Practices.ObjectBuilder): the attribute that marks a
' property for a new object. The host does the builder's part.

Namespace Global.Microsoft.Practices.ObjectBuilder

    <AttributeUsage(AttributeTargets.Property Or AttributeTargets.Parameter)> _
    Public Class CreateNewAttribute
        Inherits Attribute
    End Class

End Namespace
