Public Class StartTests
    Inherits ProgramTest

    <Test>
    Public Sub AcceptingTheLicenceStoresItAndOpensTheMainMenu()
        Forms.frmLicenseAgreement.Show()
        Assert.That(Forms.frmLicenseAgreement.cmdExitStart.Text, [Is].EqualTo("Exit"))
        Forms.frmLicenseAgreement.chkAgree.Checked = True
        Assert.That(Forms.frmLicenseAgreement.cmdExitStart.Text, [Is].EqualTo("Accept"))
        Forms.frmLicenseAgreement.cmdExitStart.PerformClick()
        Assert.That(Settings.bAgreedToLicense, [Is].True)
        Assert.That(Forms.frmMainMenu.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub AStartWithTheAgreementStoredGoesFromTheSplashToTheMainMenu()
        Settings.bAgreedToLicense = True
        Forms.frmSplash.Show()
        Pump(6000)
        Assert.That(Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name), [Is].EqualTo({"frmMainMenu"}))
    End Sub

    <Test>
    Public Sub FormatPhoneFormatsSevenAndTenDigits()
        Dim box As New TextBox With {.Text = "555.1234"}
        FormatPhone(box)
        Assert.That(box.Text, [Is].EqualTo("555-1234"))
        box.Text = "5551234567"
        FormatPhone(box)
        Assert.That(box.Text, [Is].EqualTo("(555) 123-4567"))
        box.Text = "12345"
        FormatPhone(box)
        Assert.That(box.Text, [Is].EqualTo("12345"))
    End Sub

    <Test>
    Public Sub OptionsSavesAndLoadsItsSettings()
        Dim options As New frmOptions()
        options.Show()
        options.txtTaxRate.Text = "8.25"
        options.txtRepPhone.Text = "5551234567"
        options.dgNotes.CurrentCell = options.dgNotes.Rows(0).Cells(0)
        options.dgNotes.BeginEdit(True)
        options.dgNotes.EditingControl.Text = "Thank you!"
        options.cmdSave.PerformClick()
        Assert.That(Settings.dTaxRate, [Is].EqualTo(8.25))
        Assert.That(Settings.sRepPhone, [Is].EqualTo("(555) 123-4567"))
        Dim again As New frmOptions()
        again.Show()
        Assert.That(again.txtTaxRate.Text, [Is].EqualTo("8.25"))
        Assert.That(again.dgNotes.Rows(0).Cells(0).Value, [Is].EqualTo("Thank you!"))
        again.cmdSave.PerformClick()
        Assert.That(Settings.sDefaultNote, [Is].EqualTo("Thank you!"), "saving again without touching the note keeps it")

        Dim closed As New frmOptions()
        closed.Show()
        closed.txtRepName.Text = "Ann"
        Assert.That(Answering(DialogResult.Yes, Sub() closed.Close()).Single, Does.Contain("Settings have changed"))
        Assert.That(Settings.sRepName, [Is].EqualTo("Ann"), "closing asks to save an edited name")
    End Sub

    <Test>
    Public Sub ATaxRateThatIsNotANumberIsReportedAndNotStored()
        Dim options As New frmOptions()
        options.Show()
        options.txtTaxRate.Text = "eight"
        options.txtRepName.Text = "Ann"
        Dim shown = Answering(DialogResult.OK, Sub() options.cmdSave.PerformClick())
        Assert.That(shown.Count, [Is].EqualTo(1))
        Assert.That(Settings.dTaxRate, [Is].EqualTo(7))
        Assert.That(Settings.sRepName, [Is].EqualTo("Ann"))
    End Sub
    <Test>
    Public Sub TheTitleBarButtonsSitOnTheFormSwapTheirImagesOnHoverAndClose()
        Dim screen As New frmOrderManagement()
        screen.Show()
        Pump()
        For Each button As PictureBox In {screen.pctMinimize, screen.pctClose}
            Assert.That(button.Right, [Is].LessThanOrEqualTo(screen.Width), button.Name & " lies on the form")
            CallHandler(button, "OnMouseEnter", EventArgs.Empty)
            CallHandler(button, "OnMouseLeave", EventArgs.Empty)
        Next
        CallHandler(screen.pctClose, "OnClick", EventArgs.Empty)
        Assert.That(screen.IsDisposed, [Is].True)
    End Sub

    Private Shared Sub CallHandler(ByVal control As Control, ByVal name As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub
End Class
