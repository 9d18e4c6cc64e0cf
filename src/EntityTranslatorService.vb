Imports TALMEBEX.Infrastructure.Interface.Services
Imports TALMEBEX.Services.VendorManagement.BusinessObjects
Imports TALMEBEX.VendorParticipantRatioPopUp.Interface.BusinessEntities

''' <summary>
''' Turns the vendor-management service's data set into the pop-up's entity: one
''' cVendorParticipantRatio a row, each property taken from the column of its name.
''' </summary>
Public Class EntityTranslatorService
    Implements IEntityTranslatorService

    ''' <summary>
    ''' Only a VendorParticipantRatioDatasetEntity source translated to a
    ''' cVendorParticipantRatioDatasetEntity is accepted; every other pair throws, including a
    ''' Nothing source, which fails the TypeOf test and is named "Nothing" in the message.
    ''' </summary>
    Public Function Translate(Of T)(ByVal source As Object) As T Implements IEntityTranslatorService.Translate
        If GetType(T) IsNot GetType(cVendorParticipantRatioDatasetEntity) OrElse TypeOf source IsNot VendorParticipantRatioDatasetEntity Then
            Throw New NotSupportedException("No translation from " & If(source Is Nothing, "Nothing", source.GetType().Name) & " to " & GetType(T).Name & ".")
        End If

        Dim entity As New cVendorParticipantRatioDatasetEntity()
        ' Only the first table is read; DirectCast to DataSet works because the source entity
        ' inherits DataSet.
        For Each row As DataRow In DirectCast(source, DataSet).Tables(0).Rows
            Dim ratio As New cVendorParticipantRatio()
            For Each ratioProperty In GetType(cVendorParticipantRatio).GetProperties()
                ' Each property needs a column of the same name, which the source entity's
                ' constructor makes; a null cell leaves the property's default, so Ratio stays
                ' Nothing where the server wrote none.
                If Not row.IsNull(ratioProperty.Name) Then
                    ratioProperty.SetValue(ratio, row(ratioProperty.Name), Nothing)
                End If
            Next
            entity.cVendorParticipantRatioList.Add(ratio)
        Next
        ' CObj lets the concrete entity be cast to the generic T.
        Return DirectCast(CObj(entity), T)
    End Function

End Class
