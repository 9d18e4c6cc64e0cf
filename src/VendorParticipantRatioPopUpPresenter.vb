' Presents a pop-up that takes up to five zip codes, checks them, and loads a vendor participant
' ratio for each one. Callers set ZipCode1 to ZipCode5. Validate then turns whitespace-only
' entries into Nothing and shows the first too-short entry on the view's status bar. GetRatioData
' sends all five zip codes to the vendor management proxy in one call, translates the returned
' dataset into client entities, and fills Ratio1 to Ratio5 by matching zip code. Collected errors
' are kept in a shared list and broadcast on the global ShowMessages topic.
Imports System.Text
Imports TALMEBEX.Infrastructure.Interface
Imports Microsoft.Practices.CompositeUI
Imports Microsoft.Practices.CompositeUI.EventBroker
Imports Microsoft.Practices.EnterpriseLibrary.Validation
Imports Microsoft.Practices.EnterpriseLibrary.Validation.Validators
Imports TALMEBEX.Infrastructure.Interface.BusinessEntities
Imports TALMEBEX.ErrorMessageController.Interface.BusinessEntities
Imports TALMEBEX.VendorParticipantRatioPopUp.Interface.BusinessEntities
Imports TALMEBEX.Infrastructure.Interface.Services
Imports TALMEBEX.ErrorMessageController.Interface.Services


Public Class VendorParticipantRatioPopUpPresenter
	Inherits Presenter(Of IVendorParticipantRatioPopUp)

	Dim _service As TALMEBEX.VendorManagementProxyService.IVendorManagementProxyService
	Dim _translator As TALMEBEX.Infrastructure.Interface.Services.IEntityTranslatorService
	''' <summary>
	''' Scratch buffer emptied at the start of Validate and GetRatioData; GetRatioData appends one
	''' line per error message.
	''' </summary>
	Private _strErrorMsg As StringBuilder
	''' <summary>
	''' Errors from the last call; both public methods clear it, and its count decides what
	''' GetRatioData returns.
	''' </summary>
	Private _errors As New ClientList(Of cErrorMessage)
	''' <summary>
	''' Zip codes exactly as the caller set them, except that Validate replaces a whitespace-only
	''' value with Nothing.
	''' </summary>
	Private _zipCode1 As String
	Private _zipCode2 As String
	Private _zipCode3 As String
	Private _zipCode4 As String
	Private _zipCode5 As String
	''' <summary>
	''' Ratio found for the matching zip code slot, or Nothing when no row matched or the service
	''' returned no rows.
	''' </summary>
	Dim _ratioEntity1 As cVendorParticipantRatio
	Dim _ratioEntity2 As cVendorParticipantRatio
	Dim _ratioEntity3 As cVendorParticipantRatio
	Dim _ratioEntity4 As cVendorParticipantRatio
	Dim _ratioEntity5 As cVendorParticipantRatio

	''' <summary>
	''' Published with global scope, so any subscriber to ShowMessages receives the error list that
	''' GetRatioData collects.
	''' </summary>
	<EventPublication("ShowMessages", PublicationScope.Global)> _
	Public Event SendMessages As EventHandler(Of TALMEBEX.Infrastructure.Interface.EventArgs(Of ClientList(Of cErrorMessage)))

	''' <summary>
	''' The ServiceDependency attributes have both dependencies supplied from the work item's
	''' registered services.
	''' </summary>
	Public Sub New(<ServiceDependency()> ByVal service As TALMEBEX.VendorManagementProxyService.IVendorManagementProxyService, _
				   <ServiceDependency()> ByVal translator As TALMEBEX.Infrastructure.Interface.Services.IEntityTranslatorService)
		_service = service
		_translator = translator
		_strErrorMsg = New StringBuilder()

	End Sub

	Public Property ZipCode1() As String
		Get
			Return _zipCode1
		End Get
		Set(ByVal Value As String)
			_zipCode1 = Value
		End Set
	End Property
	Public Property ZipCode2() As String
		Get
			Return _zipCode2
		End Get
		Set(ByVal Value As String)
			_zipCode2 = Value
		End Set
	End Property
	Public Property ZipCode3() As String
		Get
			Return _zipCode3
		End Get
		Set(ByVal Value As String)
			_zipCode3 = Value
		End Set
	End Property
	Public Property ZipCode4() As String
		Get
			Return _zipCode4
		End Get
		Set(ByVal Value As String)
			_zipCode4 = Value
		End Set
	End Property
	Public Property ZipCode5() As String
		Get
			Return _zipCode5
		End Get
		Set(ByVal Value As String)
			_zipCode5 = Value
		End Set
	End Property

	Public Property Ratio1() As cVendorParticipantRatio
		Get
			Return _ratioEntity1
		End Get
		Set(ByVal Value As cVendorParticipantRatio)
			_ratioEntity1 = Value
		End Set
	End Property
	Public Property Ratio2() As cVendorParticipantRatio
		Get
			Return _ratioEntity2
		End Get
		Set(ByVal Value As cVendorParticipantRatio)
			_ratioEntity2 = Value
		End Set
	End Property
	Public Property Ratio3() As cVendorParticipantRatio
		Get
			Return _ratioEntity3
		End Get
		Set(ByVal Value As cVendorParticipantRatio)
			_ratioEntity3 = Value
		End Set
	End Property
	Public Property Ratio4() As cVendorParticipantRatio
		Get
			Return _ratioEntity4
		End Get
		Set(ByVal Value As cVendorParticipantRatio)
			_ratioEntity4 = Value
		End Set
	End Property
	Public Property Ratio5() As cVendorParticipantRatio
		Get
			Return _ratioEntity5
		End Get
		Set(ByVal Value As cVendorParticipantRatio)
			_ratioEntity5 = Value
		End Set
	End Property


	''' <summary>
	''' Returns True when no zip code fails, and in that case clears the status bar; when several
	''' fail, only the first error is shown.
	''' </summary>
	Public Function Validate() As Boolean
		'This method handels client side validations.
		Dim results As New ValidationResults()
		Dim intTotalErrors As Byte = 0
		_strErrorMsg.Length = 0
		Dim _Error As cErrorMessage
		' The True argument makes the lookup throw when no error message service is registered.
		Dim errorService As IErrorMessageService = WorkItem.Services.Get(Of IErrorMessageService)(True)

		_errors.Clear()

		' The checks use the trimmed length but keep the value untrimmed: " 123 " trims to 3
		' characters and adds error 9056, "   " becomes Nothing, and "123456" passes because only
		' lengths below 5 are flagged.
		If ZipCode1 IsNot Nothing Then
			If ZipCode1.Trim.Length = 0 Then
				ZipCode1 = Nothing
			ElseIf ZipCode1.Trim.Length < 5 Then
				Dim _result As New TALMEBEX.Infrastructure.Interface.BusinessEntities.WICValidationResult(New List(Of String) From {"Zip Code"}, "9056", Me, "Zip Code", Nothing, Nothing)
				results.AddResult(_result)
			End If
		End If
		If ZipCode2 IsNot Nothing Then
			If ZipCode2.Trim.Length = 0 Then
				ZipCode2 = Nothing
			ElseIf ZipCode2.Trim.Length < 5 Then
				Dim _result As New TALMEBEX.Infrastructure.Interface.BusinessEntities.WICValidationResult(New List(Of String) From {"Zip Code"}, "9056", Me, "Zip Code", Nothing, Nothing)
				results.AddResult(_result)
			End If
		End If
		If ZipCode3 IsNot Nothing Then
			If ZipCode3.Trim.Length = 0 Then
				ZipCode3 = Nothing
			ElseIf ZipCode3.Trim.Length < 5 Then
				Dim _result As New TALMEBEX.Infrastructure.Interface.BusinessEntities.WICValidationResult(New List(Of String) From {"Zip Code"}, "9056", Me, "Zip Code", Nothing, Nothing)
				results.AddResult(_result)
			End If
		End If
		If ZipCode4 IsNot Nothing Then
			If ZipCode4.Trim.Length = 0 Then
				ZipCode4 = Nothing
			ElseIf ZipCode4.Trim.Length < 5 Then
				Dim _result As New TALMEBEX.Infrastructure.Interface.BusinessEntities.WICValidationResult(New List(Of String) From {"Zip Code"}, "9056", Me, "Zip Code", Nothing, Nothing)
				results.AddResult(_result)
			End If
		End If
		If ZipCode5 IsNot Nothing Then
			If ZipCode5.Trim.Length = 0 Then
				ZipCode5 = Nothing
			ElseIf ZipCode5.Trim.Length < 5 Then
				Dim _result As New TALMEBEX.Infrastructure.Interface.BusinessEntities.WICValidationResult(New List(Of String) From {"Zip Code"}, "9056", Me, "Zip Code", Nothing, Nothing)
				results.AddResult(_result)
			End If
		End If

		' The message is the public code, a space, then the description formatted with the
		' result's parameters. Exit For stops after the first result, so with three short zip
		' codes the status bar shows one message and the count is 1.
		For Each _WICValidation As WICValidationResult In results
			_Error = errorService.GetErrorMessage(Convert.ToInt32(_WICValidation.Message))
			_Error.PublicErrorDc = String.Format(_Error.PublicErrorCd & " " & _Error.PublicErrorDc, _WICValidation.Parameters)
			View.SetStatusBarError(_Error)
			intTotalErrors += 1
			Exit For
		Next
		If intTotalErrors = 0 Then
			View.SetStatusBarError(Nothing)

		End If
		Return (intTotalErrors = 0)

	End Function

	''' <summary>
	''' Returns True when no error message was collected. The service is called whether or not
	''' Validate ran first, so blank entries are only turned into Nothing if Validate did that
	''' beforehand.
	''' </summary>
	Public Function GetRatioData() As Boolean
		Dim results As New ValidationResults()
		Dim _dataSet As TALMEBEX.Services.VendorManagement.BusinessObjects.VendorParticipantRatioDatasetEntity
		Dim zipCodeList As New List(Of String)
		Dim _ratioDatasetEntity As cVendorParticipantRatioDatasetEntity
		Dim _searchCriteria As Hashtable
		_strErrorMsg.Length = 0
		Dim _Error As cErrorMessage
		Dim errorService As IErrorMessageService = WorkItem.Services.Get(Of IErrorMessageService)(True)
		_errors.Clear()


		_dataSet = _service.GetVendorParticipantRatios(ZipCode1, ZipCode2, ZipCode3, ZipCode4, ZipCode5)
		_ratioDatasetEntity = _translator.Translate(Of cVendorParticipantRatioDatasetEntity)(_dataSet)

		' When the service returns no rows, Ratio1 to Ratio5 are cleared, so no ratio from the
		' previous call is kept.
		If _ratioDatasetEntity.cVendorParticipantRatioList.Count > 0 Then
			' One table is reused for all five lookups; the Clear before each Add is needed
			' because adding an existing "ZipCode" key to a Hashtable throws.
			_searchCriteria = New Hashtable()
			_searchCriteria.Add("ZipCode", ZipCode1)
			' Each slot is searched with its own zip code as the "ZipCode" criterion, so Ratio1
			' pairs with ZipCode1, Ratio2 with ZipCode2, and so on.
			Me.Ratio1 = _ratioDatasetEntity.cVendorParticipantRatioList.FindFirstInTheList(_searchCriteria)
			_searchCriteria.Clear()
			_searchCriteria.Add("ZipCode", ZipCode2)
			Me.Ratio2 = _ratioDatasetEntity.cVendorParticipantRatioList.FindFirstInTheList(_searchCriteria)

			_searchCriteria.Clear()
			_searchCriteria.Add("ZipCode", ZipCode3)
			Me.Ratio3 = _ratioDatasetEntity.cVendorParticipantRatioList.FindFirstInTheList(_searchCriteria)

			_searchCriteria.Clear()
			_searchCriteria.Add("ZipCode", ZipCode4)
			Me.Ratio4 = _ratioDatasetEntity.cVendorParticipantRatioList.FindFirstInTheList(_searchCriteria)

			_searchCriteria.Clear()
			_searchCriteria.Add("ZipCode", ZipCode5)
			Me.Ratio5 = _ratioDatasetEntity.cVendorParticipantRatioList.FindFirstInTheList(_searchCriteria)
		Else
			Me.Ratio1 = Nothing
			Me.Ratio2 = Nothing
			Me.Ratio3 = Nothing
			Me.Ratio4 = Nothing
			Me.Ratio5 = Nothing
		End If
		' Each error message is formatted with its parameters, appended as a line to the buffer,
		' and kept in _errors.
		For Each _WICValidation As WICValidationResult In results
			_Error = errorService.GetErrorMessage(Convert.ToInt32(_WICValidation.Message))
			_Error.PublicErrorDc = String.Format(_Error.PublicErrorDc, _WICValidation.Parameters)
			_strErrorMsg.AppendLine(_Error.PublicErrorDc)
			_errors.Add(_Error)
		Next

		' The event is raised even when the list is empty, so subscribers are also told when there
		' were no errors.
		RaiseEvent SendMessages(Me, New TALMEBEX.Infrastructure.Interface.EventArgs(Of ClientList(Of TALMEBEX.ErrorMessageController.Interface.BusinessEntities.cErrorMessage))(_errors))
		Return (_errors.Count = 0)
	End Function

	Public Overrides Sub OnViewReady()
		MyBase.OnViewReady()

	End Sub

	''' <summary>
	''' Lets the view ask the presenter to close it through the base presenter's CloseView.
	''' </summary>
	Public Sub OnCloseView()
		CloseView()
	End Sub

	''' <summary>
	''' These Friend wrappers give other code in this assembly access to the base presenter's mouse
	''' locking and unlocking.
	''' </summary>
	Friend Sub CallLockMouse()
		Me.LockMouse()
	End Sub

	Friend Sub CallUnLockMouse()
		Me.UnLockMouse()
	End Sub

End Class
