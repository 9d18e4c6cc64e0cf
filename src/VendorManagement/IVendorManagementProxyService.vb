Imports TALMEBEX.Services.VendorManagement.BusinessObjects

Namespace Global.TALMEBEX.VendorManagementProxyService

    ''' <summary>
    ''' The client's proxy to the vendor-management service.
    ''' </summary>
    Public Interface IVendorManagementProxyService
        ''' <summary>
        ''' Takes five zip codes, one per parameter; the shell's server returns a row only for each
        ''' code its file holds, so fewer rows can come back.
        ''' </summary>
        Function GetVendorParticipantRatios(ByVal zipCode1 As String, ByVal zipCode2 As String, ByVal zipCode3 As String, ByVal zipCode4 As String, ByVal zipCode5 As String) As VendorParticipantRatioDatasetEntity
    End Interface

End Namespace
