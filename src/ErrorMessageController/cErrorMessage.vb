Namespace Global.TALMEBEX.ErrorMessageController.Interface.BusinessEntities

    ''' <summary>
    ''' An error message as the error message service gives it.
    ''' </summary>
    Public Class cErrorMessage
        Public Property PublicErrorCd As String
        Public Property PublicErrorDc As String
        Public Property MessageBoxType As Nullable(Of Integer)
    End Class

End Namespace
