Imports System.IO
Imports TALMEBEX.Services.VendorManagement.BusinessObjects
Imports TALMEBEX.VendorManagementProxyService

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The pop-up as the shell hosts it, used through its own text boxes and buttons.
''' </summary>
Public Class PopUpTests
    Implements IDisposable

    Private ReadOnly _presenter As VendorParticipantRatioPopUpPresenter
    Private ReadOnly _host As Form
    Private ReadOnly _popUp As Form

    Public Sub New()
        ' xUnit calls this constructor for each test, with the shell's CSV-backed server.
        Me.New(New SmartClientShell.VendorManagementServer())
    End Sub

    ''' <summary>
    ''' Lets a test build the pop-up over its own lookup, as the mouse test does.
    ''' </summary>
    Private Sub New(ByVal vendorManagement As IVendorManagementProxyService)
        _presenter = SmartClientShell.Shell.CreatePresenter(vendorManagement)
        _host = SmartClientShell.Shell.CreateHost(_presenter)
        ' CreateHost adds the pop-up as the host's first control.
        _popUp = CType(_host.Controls(0), Form)
        _host.Show()
        ' Runs the messages pending after Show, so the pop-up is loaded before a test acts on it.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _host.Dispose()
    End Sub

    Private Sub Type(ByVal box As String, ByVal text As String)
        ' Because the box is focused first, the next Type or Click moves focus away from it, so
        ' its validation runs as when a user leaves it.
        _popUp.Controls(box).Focus()
        _popUp.Controls(box).Text = text
    End Sub

    Private Sub Click(ByVal button As String)
        _popUp.Controls(button).Focus()
        ' Focus leaves the last box before the click, as it does with a mouse; DoEvents then runs
        ' whatever the click posted.
        CType(_popUp.Controls(button), Button).PerformClick()
        Application.DoEvents()
    End Sub

    Private Function Row(ByVal number As Integer) As String()
        ' Boxes are named by column and row number; for example, Row(3) reads txtZipCode3 through
        ' txtVendorToPart3.
        Return {"txtZipCode", "txtTotalVendors", "txtInfant", "txtInfantPct", "txtChild", "txtChildPct", "txtPregnant", "txtPregnantPct", _
                "txtBreastFeed", "txtBreastFeedPct", "txtNonBreastFeed", "txtNonBreastFeedPct", "txtTotalParticipants", "txtVendorToPart"} _
            .Select(Function(box) _popUp.Controls(box & number).Text).ToArray()
    End Function

    Private Function StatusBar() As String
        Return _popUp.Controls("lblBaseStatus").Text
    End Function

    Private Sub AssertBlank()
        Assert.All(_popUp.Controls.OfType(Of TextBox)(), Sub(box) Assert.Equal("", box.Text))
        Assert.Equal("", StatusBar())
    End Sub

    <Fact>
    Public Sub OpensInItsHostBlank()
        Assert.Same(_host, _popUp.Parent)
        Assert.False(_host.ControlBox)
        AssertBlank()
    End Sub

    <Fact>
    Public Sub CalculateShowsEachZipCodesRatio()
        Type("txtZipCode1", "20001")
        Type("txtZipCode3", "20003")
        Click("btnCalculate")

        ' 20001's counts of 30, 50, 10, 6 and 4 add to 100, so each percentage equals its count,
        ' and 100 over 4 vendors gives 1:25.
        Assert.Equal({"20001", "4", "30", "30", "50", "50", "10", "10", "6", "6", "4", "4", "100", "1:25"}, Row(1))
        Assert.Equal({"", "", "", "", "", "", "", "", "", "", "", "", "", ""}, Row(2))
        ' 20003's counts of 12, 20, 5, 3 and 2 add to 42; 12/42 is 28.6, which rounds to 29, and
        ' 42 over 3 vendors gives 1:14.
        Assert.Equal({"20003", "3", "12", "29", "20", "48", "5", "12", "3", "7", "2", "5", "42", "1:14"}, Row(3))
    End Sub

    <Theory>
    <InlineData("99999", "")>
    <InlineData("99999", "20002")>
    <InlineData("", "20002")>
    Public Sub ARecalculationKeepsNoRatioOfAZipCodeNoLongerEntered(ByVal zipCode1 As String, ByVal zipCode2 As String)
        Type("txtZipCode1", "20001")
        Click("btnCalculate")
        Type("txtZipCode1", zipCode1)
        Type("txtZipCode2", zipCode2)
        Click("btnCalculate")

        ' Row 1 shows only the typed code, even where box 2's 20002 is found, so the earlier 20001
        ' result is dropped and no other code's result lands in row 1.
        Assert.Equal({zipCode1, "", "", "", "", "", "", "", "", "", "", "", "", ""}, Row(1))
        ' A count of 0 means row 1's binding holds no item at all, not merely blank text.
        Assert.Equal(0, _popUp.Controls("txtInfant1").DataBindings("Text").BindingManagerBase.Count)
    End Sub

    <Fact>
    Public Sub AZipCodeOfFourDigitsIsRefusedUntilItHasFive()
        Type("txtZipCode1", "2000")
        Type("txtZipCode2", "20002")
        Click("btnCalculate")

        ' A four-digit code puts 9056 and the field name in the status bar, and no row is filled,
        ' not even the one for the valid box 2.
        Assert.Contains("9056", StatusBar())
        Assert.Contains("Zip Code", StatusBar())
        Assert.Equal("", Row(2)(1))

        Type("txtZipCode1", "20001")
        Click("btnCalculate")

        ' Once every code is valid, the status bar clears and 20002's row shows its 2 vendors.
        Assert.Equal("", StatusBar())
        Assert.Equal("2", Row(2)(1))
    End Sub

    <Fact>
    Public Sub ClearBlanksZipCodesResultsAndStatusBar()
        Type("txtZipCode1", "20001")
        Click("btnCalculate")
        Type("txtZipCode2", "123")
        ' 123 is refused, so Clear must blank an error in the status bar as well as the earlier
        ' results.
        Click("btnCalculate")

        Click("btnClear")

        AssertBlank()
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub CloseClosesThePopUpAndItsHost(ByVal byButton As Boolean)
        Type("txtZipCode1", "20001")
        Click("btnCalculate")
        Click("btnClear")

        If byButton Then
            Click("btnClose")
        Else
            _presenter.OnCloseView()
        End If
        ' The host's Close is posted by BeginInvoke from the pop-up's FormClosed, so it runs only
        ' when the queued messages are processed here.
        Application.DoEvents()

        Assert.True(_popUp.IsDisposed)
        Assert.True(_host.IsDisposed)
    End Sub

    <Fact>
    Public Sub CalculatePublishesTheMessagesOnce()
        Dim output As New StringWriter()
        Dim standardOutput As TextWriter = Console.Out
        Console.SetOut(output)
        Try
            Type("txtZipCode1", "20001")
            Click("btnCalculate")
        Finally
            ' Restored in Finally, so a failing click does not leave Console writing into the
            ' StringWriter.
            Console.SetOut(standardOutput)
        End Try

        ' A single line with a count of 0 means Calculate publishes exactly once, even with no
        ' messages.
        Assert.Equal("ShowMessages: 0 message(s)" & Environment.NewLine, output.ToString())
    End Sub

    ''' <summary>
    ''' A lookup that notes whether mouse messages were dropped while it ran, and may fail.
    ''' </summary>
    Private Class MouseWatchingLookup
        Implements IVendorManagementProxyService

        Public ReadOnly Fails As Boolean
        Public MouseDroppedDuringLookup As Boolean

        Public Sub New(ByVal fails As Boolean)
            Me.Fails = fails
        End Sub

        Public Function GetVendorParticipantRatios(ByVal zipCode1 As String, ByVal zipCode2 As String, ByVal zipCode3 As String, ByVal zipCode4 As String, ByVal zipCode5 As String) As VendorParticipantRatioDatasetEntity Implements IVendorManagementProxyService.GetVendorParticipantRatios
            ' True only while an installed filter drops mouse messages, that is, while the mouse
            ' is locked.
            MouseDroppedDuringLookup = MouseDropped()
            If Fails Then Throw New IOException("The vendor-management service is down.")
            Return New VendorParticipantRatioDatasetEntity()
        End Function

    End Class

    Private Shared Function MouseDropped() As Boolean
        ' FilterMessage passes a WM_LBUTTONDOWN through the installed message filters and gives
        ' True where one drops it; &H201 lies in the range that the presenter's filter drops.
        Return Application.FilterMessage(Message.Create(IntPtr.Zero, &H201, IntPtr.Zero, IntPtr.Zero))
    End Function

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub TheMouseIsLockedOnlyWhileTheLookupRuns(ByVal lookupFails As Boolean)
        Dim lookup As New MouseWatchingLookup(lookupFails)
        Using test As New PopUpTests(lookup)
            If lookupFails Then
                ' The lookup's IOException is expected to come out of the click.
                Assert.Throws(Of IOException)(Sub() test.Click("btnCalculate"))
            Else
                test.Click("btnCalculate")
            End If

            Assert.True(lookup.MouseDroppedDuringLookup)
            ' After the lookup, whether it succeeded or failed, no filter drops mouse messages any
            ' longer.
            Assert.False(MouseDropped())
        End Using
    End Sub

End Class
