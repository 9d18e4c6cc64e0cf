' Stand-in for the Enterprise Library Validation Application Block
' (Microsoft.Practices.EnterpriseLibrary.Validation): a validation result and the results that
' collect them.

Namespace Global.Microsoft.Practices.EnterpriseLibrary.Validation

    Public Class ValidationResult

        ''' <summary>
        ''' This stub drops the validator argument, unlike Enterprise Library, whose
        ''' ValidationResult keeps it in a Validator property.
        ''' </summary>
        Public Sub New(ByVal message As String, ByVal target As Object, ByVal key As String, ByVal tag As String, ByVal validator As Validators.Validator)
            Me.Message = message
            Me.Target = target
            Me.Key = key
            Me.Tag = tag
        End Sub

        Public ReadOnly Property Message As String
        Public ReadOnly Property Target As Object
        Public ReadOnly Property Key As String
        Public ReadOnly Property Tag As String

    End Class

    Public Class ValidationResults
        Implements IEnumerable(Of ValidationResult)

        Private ReadOnly _results As New List(Of ValidationResult)

        Public Sub AddResult(ByVal result As ValidationResult)
            _results.Add(result)
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ValidationResult) Implements IEnumerable(Of ValidationResult).GetEnumerator
            Return _results.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _results.GetEnumerator()
        End Function

    End Class

End Namespace

Namespace Global.Microsoft.Practices.EnterpriseLibrary.Validation.Validators

    ''' <summary>
    ''' What checks a value and makes its results.
    ''' </summary>
    Public MustInherit Class Validator
    End Class

End Namespace
