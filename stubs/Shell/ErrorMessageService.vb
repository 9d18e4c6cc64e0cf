' Stand-in for the error message service. It reads the message catalog ErrorMessages.csv beside
' the program.
Imports TALMEBEX.ErrorMessageController.Interface.BusinessEntities
Imports TALMEBEX.ErrorMessageController.Interface.Services

Public Class ErrorMessageService
    Implements IErrorMessageService

    ''' <summary>
    ''' A new message each call, since the caller changes it; a number that the catalog lacks
    ''' throws.
    ''' </summary>
    Public Function GetErrorMessage(ByVal errorNumber As Integer) As cErrorMessage Implements IErrorMessageService.GetErrorMessage
        For Each fields In File.ReadLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ErrorMessages.csv")).Skip(1).Select(Function(line) line.Split(","c))
            If CInt(fields(0)) = errorNumber Then
                Return New cErrorMessage() With {.PublicErrorCd = fields(1), .PublicErrorDc = fields(2), .MessageBoxType = CInt(fields(3))}
            End If
        Next
        Throw New KeyNotFoundException("The message catalog holds no error " & errorNumber & ".")
    End Function

End Class
