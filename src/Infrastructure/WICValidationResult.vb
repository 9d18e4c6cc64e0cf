Imports Microsoft.Practices.EnterpriseLibrary.Validation
Imports Microsoft.Practices.EnterpriseLibrary.Validation.Validators

Namespace Global.TALMEBEX.Infrastructure.Interface.BusinessEntities

    ''' <summary>
    ''' A validation result whose Message is the number of an error message, with the parameters
    ''' that go into that message.
    ''' </summary>
    Public Class WICValidationResult
        Inherits ValidationResult

        Public Sub New(ByVal parameters As List(Of String), ByVal message As String, ByVal target As Object, ByVal key As String, ByVal tag As String, ByVal validator As Validator)
            MyBase.New(message, target, key, tag, validator)
            Me.Parameters = parameters.ToArray()
        End Sub

        ''' <summary>
        ''' An array, so that String.Format puts each parameter into its own placeholder.
        ''' </summary>
        Public ReadOnly Property Parameters As String()

    End Class

End Namespace
