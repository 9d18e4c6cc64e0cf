' Stand-in for the vendor-management server. It reads VendorParticipantRatios.csv beside the
' program: per zip code, the vendors and the participants by category.
Imports TALMEBEX.Services.VendorManagement.BusinessObjects
Imports TALMEBEX.VendorManagementProxyService

Public Class VendorManagementServer
    Implements IVendorManagementProxyService

    ''' <summary>
    ''' A row for each zip code asked for that the file holds, with each category's share of the
    ''' participants and the participants to a vendor ("1:N"; none where there is no vendor).
    ''' </summary>
    Public Function GetVendorParticipantRatios(ByVal zipCode1 As String, ByVal zipCode2 As String, ByVal zipCode3 As String, ByVal zipCode4 As String, ByVal zipCode5 As String) As VendorParticipantRatioDatasetEntity Implements IVendorManagementProxyService.GetVendorParticipantRatios
        Dim ratios As New VendorParticipantRatioDatasetEntity()
        Dim asked As String() = {zipCode1, zipCode2, zipCode3, zipCode4, zipCode5}

        For Each fields In File.ReadLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VendorParticipantRatios.csv")).Skip(1).Select(Function(line) line.Split(","c))
            If Not asked.Contains(fields(0)) Then Continue For

            Dim vendors As Integer = CInt(fields(1))
            Dim counts As Integer() = fields.Skip(2).Select(Function(field) CInt(field)).ToArray()
            Dim total As Integer = counts.Sum()
            Dim percentage = Function(count As Integer) If(total = 0, 0, CInt(Math.Round(100 * count / total, MidpointRounding.AwayFromZero)))
            Dim row As DataRow = ratios.Tables(0).NewRow()
            row("ZipCode") = fields(0)
            row("TotalVendors") = vendors
            row("Infants") = counts(0)
            row("InfantPercentage") = percentage(counts(0))
            row("Child") = counts(1)
            row("ChildPercentage") = percentage(counts(1))
            row("Pregnant") = counts(2)
            row("PregnantPercentage") = percentage(counts(2))
            row("BreastFeed") = counts(3)
            row("BFPercentage") = percentage(counts(3))
            row("NonBreastFeed") = counts(4)
            row("NonBFPercentage") = percentage(counts(4))
            row("TotalParticipants") = total
            If vendors > 0 Then
                row("Ratio") = "1:" & Math.Round(total / vendors, MidpointRounding.AwayFromZero)
            End If
            ratios.Tables(0).Rows.Add(row)
        Next
        Return ratios
    End Function

End Class
