' Declares what the vendor participant ratio pop-up presenter needs from its form.
Imports TALMEBEX.ErrorMessageController.Interface.BusinessEntities

Public Interface IVendorParticipantRatioPopUp
	Sub BindData()
	Function GetForm() As System.Windows.Forms.Form
	Sub SetStatusBarError(ByVal errorMessage As cErrorMessage)

End Interface
