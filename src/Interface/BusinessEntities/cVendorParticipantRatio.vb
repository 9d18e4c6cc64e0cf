Namespace [Interface].BusinessEntities

    ''' <summary>
    ''' The vendors and participants of one zip code, and how many participants there are to a
    ''' vendor.
    ''' </summary>
    Public Class cVendorParticipantRatio
        Public Property ZipCode As String
        Public Property TotalVendors As Integer
        Public Property Infants As Integer
        Public Property InfantPercentage As Integer
        Public Property Child As Integer
        Public Property ChildPercentage As Integer
        Public Property Pregnant As Integer
        Public Property PregnantPercentage As Integer
        Public Property BreastFeed As Integer
        Public Property BFPercentage As Integer
        Public Property NonBreastFeed As Integer
        Public Property NonBFPercentage As Integer
        Public Property TotalParticipants As Integer
        ''' <summary>"1:N", N participants to a vendor.</summary>
        Public Property Ratio As String
    End Class

    Public Class cVendorParticipantRatioDatasetEntity
        Public Property cVendorParticipantRatioList As New TALMEBEX.Infrastructure.Interface.BusinessEntities.ClientList(Of cVendorParticipantRatio)
    End Class

End Namespace
