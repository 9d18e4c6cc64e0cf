' Stand-in for the Composite UI Application Block (Microsoft.Practices.CompositeUI, with its
' SmartParts and EventBroker): only the attributes and the work item services that the pop-up
' uses. The host does the builder's part.

Namespace Global.Microsoft.Practices.CompositeUI

    <AttributeUsage(AttributeTargets.Parameter Or AttributeTargets.Property)> _
    Public Class ServiceDependencyAttribute
        Inherits Attribute
    End Class

    Public Class WorkItem
        Public ReadOnly Property Services As New ServiceCollection()
    End Class

    ''' <summary>
    ''' The services of a work item, one for each type that they are registered under.
    ''' </summary>
    Public Class ServiceCollection

        Private ReadOnly _services As New Dictionary(Of Type, Object)

        Public Sub Add(Of T)(ByVal service As T)
            _services(GetType(T)) = service
        End Sub

        ''' <summary>
        ''' Throws where no service is registered for T and ensureExists is True, else gives Nothing.
        ''' </summary>
        Public Function [Get](Of T)(ByVal ensureExists As Boolean) As T
            Dim service As Object = Nothing
            If _services.TryGetValue(GetType(T), service) Then
                Return DirectCast(service, T)
            End If
            If ensureExists Then
                Throw New InvalidOperationException("No service is registered for " & GetType(T).FullName & ".")
            End If
            Return Nothing
        End Function

    End Class

End Namespace

Namespace Global.Microsoft.Practices.CompositeUI.SmartParts

    <AttributeUsage(AttributeTargets.Class)> _
    Public Class SmartPartAttribute
        Inherits Attribute
    End Class

End Namespace

Namespace Global.Microsoft.Practices.CompositeUI.EventBroker

    Public Enum PublicationScope
        [Global]
    End Enum

    <AttributeUsage(AttributeTargets.Event)> _
    Public Class EventPublicationAttribute
        Inherits Attribute

        Public Sub New(ByVal topic As String, ByVal scope As PublicationScope)
            Me.Topic = topic
            Me.Scope = scope
        End Sub

        Public ReadOnly Property Topic As String
        Public ReadOnly Property Scope As PublicationScope

    End Class

End Namespace
