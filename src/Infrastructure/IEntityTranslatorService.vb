Namespace Global.TALMEBEX.Infrastructure.Interface.Services

    ''' <summary>
    ''' Turns the service's entities into the client's.
    ''' </summary>
    Public Interface IEntityTranslatorService
        Function Translate(Of T)(ByVal source As Object) As T
    End Interface

End Namespace
