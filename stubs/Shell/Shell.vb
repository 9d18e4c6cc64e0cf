' Stand-in for the smart-client shell that loads the pop-up. It does the host's part only: the
' root work item with its services, the presenter and the view made as ObjectBuilder would make
' them, the "ShowMessages" publication written to standard output, and a window for the pop-up.
Imports Microsoft.Practices.CompositeUI
Imports TALMEBEX.ErrorMessageController.Interface.BusinessEntities
Imports TALMEBEX.ErrorMessageController.Interface.Services
Imports TALMEBEX.Infrastructure.Interface.BusinessEntities
Imports TALMEBEX.Infrastructure.Interface.Services
Imports TALMEBEX.VendorManagementProxyService
Imports TALMEBEX.VendorParticipantRatioPopUp

Public Module Shell

    Public Sub Main()
        Application.Run(CreateHost(CreatePresenter(New VendorManagementServer())))
    End Sub

    ''' <summary>
    ''' The presenter with its services from a root work item, its messages shown.
    ''' </summary>
    Public Function CreatePresenter(ByVal vendorManagement As IVendorManagementProxyService) As VendorParticipantRatioPopUpPresenter
        Dim rootWorkItem As New WorkItem()
        rootWorkItem.Services.Add(Of IVendorManagementProxyService)(vendorManagement)
        rootWorkItem.Services.Add(Of IEntityTranslatorService)(New EntityTranslatorService())
        rootWorkItem.Services.Add(Of IErrorMessageService)(New ErrorMessageService())

        Dim presenter As New VendorParticipantRatioPopUpPresenter(rootWorkItem.Services.Get(Of IVendorManagementProxyService)(True), rootWorkItem.Services.Get(Of IEntityTranslatorService)(True))
        presenter.WorkItem = rootWorkItem
        AddHandler presenter.SendMessages, AddressOf ShowMessages
        Return presenter
    End Function

    ''' <summary>
    ''' The pop-up with its presenter, in a host window that closes once the pop-up's own close has finished.
    ''' </summary>
    Public Function CreateHost(ByVal presenter As VendorParticipantRatioPopUpPresenter) As Form
        Dim popUp As New VendorParticipantRatioPopUp() With {.Presenter = presenter}
        Dim host As New Form() With {.Text = popUp.Text, .ClientSize = popUp.Size}
        host.Controls.Add(popUp)
        AddHandler popUp.FormClosed, Sub() host.BeginInvoke(New MethodInvoker(AddressOf host.Close))
        popUp.Show()
        Return host
    End Function

    Private Sub ShowMessages(ByVal sender As Object, ByVal e As TALMEBEX.Infrastructure.Interface.EventArgs(Of ClientList(Of cErrorMessage)))
        Console.WriteLine("ShowMessages: {0} message(s)", e.Data.Count)
        For Each message In e.Data
            Console.WriteLine(message.PublicErrorDc)
        Next
    End Sub

End Module
