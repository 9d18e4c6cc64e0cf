Imports System.Reflection

Public Class WICExtenderTests

    <Theory>
    <InlineData("5"c, False)>
    <InlineData("a"c, True)>
    <InlineData("-"c, True)>
    Public Sub TheZipCodeBoxTakesOnlyDigits(ByVal typed As Char, ByVal refused As Boolean)
        Using popUp As New VendorParticipantRatioPopUp()
            Dim keyPress As New KeyPressEventArgs(typed)

            ' OnKeyPress is protected, so reflection calls it on the control keyed txtZipCode1 to
            ' run that box's KeyPress handlers without real typing.
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(popUp.Controls("txtZipCode1"), {keyPress})

            ' A handled key is refused, so "a" and "-" must be swallowed while "5" passes.
            Assert.Equal(refused, keyPress.Handled)
        End Using
    End Sub

End Class
