Imports TALMEBEX.VendorParticipantRatioPopUp.Interface.BusinessEntities

Public Class EntityTranslatorServiceTests

    <Fact>
    Public Sub TranslateRefusesASourceThatItDoesNotKnow()
        ' A plain DataSet fails Translate's type check, so it throws before reading Tables(0),
        ' which this set lacks.
        Assert.Throws(Of NotSupportedException)(Function() New EntityTranslatorService().Translate(Of cVendorParticipantRatioDatasetEntity)(New DataSet()))
    End Sub

End Class
