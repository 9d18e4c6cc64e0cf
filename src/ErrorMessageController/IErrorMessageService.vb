Imports TALMEBEX.ErrorMessageController.Interface.BusinessEntities

Namespace Global.TALMEBEX.ErrorMessageController.Interface.Services

    Public Interface IErrorMessageService
        ''' <summary>
        ''' Gives the code, text and message box type filed under an error number.
        ''' </summary>
        Function GetErrorMessage(ByVal errorNumber As Integer) As cErrorMessage
    End Interface

End Namespace
