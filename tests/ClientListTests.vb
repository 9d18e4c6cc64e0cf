Imports TALMEBEX.Infrastructure.Interface.BusinessEntities
Imports TALMEBEX.VendorParticipantRatioPopUp.Interface.BusinessEntities

Public Class ClientListTests

    <Theory>
    <InlineData("20002", 1)>
    <InlineData("99999", -1)>
    <InlineData(Nothing, -1)>
    Public Sub FindFirstInTheListGivesTheFirstItemWhosePropertyEqualsTheValue(ByVal zipCode As String, ByVal expected As Integer)
        Dim list As New ClientList(Of cVendorParticipantRatio)
        ' Two items share 20002, so the expected index 1 checks that the first match is returned,
        ' not the last.
        For Each code In {"20001", "20002", "20002"}
            list.Add(New cVendorParticipantRatio() With {.ZipCode = code})
        Next

        Dim found = list.FindFirstInTheList(New Hashtable() From {{"ZipCode", zipCode}})

        ' A zip code that no item has, or Nothing, which Object.Equals matches to no set ZipCode,
        ' gives Nothing.
        Assert.Same(If(expected < 0, Nothing, list(expected)), found)
    End Sub

End Class
