Imports TALMEBEX.VendorParticipantRatioPopUp.Interface.BusinessEntities

Namespace Global.TALMEBEX.Services.VendorManagement.BusinessObjects

    ''' <summary>
    ''' What the vendor-management service returns: one table with a column for each
    ''' cVendorParticipantRatio property, and a row for each zip code found.
    ''' </summary>
    Public Class VendorParticipantRatioDatasetEntity
        Inherits DataSet

        Public Sub New()
            Dim table As DataTable = Me.Tables.Add("VendorParticipantRatio")
            For Each ratioProperty In GetType(cVendorParticipantRatio).GetProperties()
                table.Columns.Add(ratioProperty.Name, ratioProperty.PropertyType)
            Next
        End Sub

    End Class

End Namespace
