''' <summary>
''' Checks navigation between the menu pages. Each menu button must open its screen as a modal
''' window, and each Back button must hide its page. A full run from the splash screen through to
''' Exit must leave no forms open.
''' </summary>
Public Class MenuTests

    <Theory>
    <InlineData("frmHome", "btnArea", "frmArea")>
    <InlineData("frmHome", "btnLength", "frmLength")>
    <InlineData("frmHome", "btnPower", "frmPower")>
    <InlineData("frmHome", "btnTemp", "frmTemp")>
    <InlineData("frmHome", "btnVelocity", "frmVelocity")>
    <InlineData("frmHome", "btnInfo", "frmInfo")>
    <InlineData("frmHome", "btnNext", "frmHome2")>
    <InlineData("frmHome2", "btnComp", "frmComp")>
    <InlineData("frmHome2", "btnForce", "frmForce")>
    <InlineData("frmHome2", "btnFrequency", "frmFrequency")>
    <InlineData("frmHome2", "btnVolume", "frmVolume")>
    <InlineData("frmHome2", "btnWeight", "frmWeight")>
    <InlineData("frmHome2", "btnInfo", "frmInfo")>
    <InlineData("frmHome2", "btnNext", "frmHome3")>
    <InlineData("frmHome3", "btnAccel", "frmAccel")>
    <InlineData("frmHome3", "btnCook", "frmCook")>
    <InlineData("frmHome3", "btnEnergy", "frmEnergy")>
    <InlineData("frmHome3", "btnPressure", "frmPressure")>
    <InlineData("frmHome3", "btnTorque", "frmTorque")>
    <InlineData("frmHome3", "btnInfo", "frmInfo")>
    <InlineData("frmInfo", "btnDisclaimer", "frmDisclaimer")>
    Public Sub ButtonOpensItsScreenModally(ByVal menu As String, ByVal button As String, ByVal screenName As String)
        Using form As Form = Screen(menu)
            ' Modal closes whatever dialog the press opened and returns it. ?.Name yields Nothing
            ' when no dialog appeared, so the assert fails instead of throwing.
            Assert.Equal(screenName, Modal(Sub() Press(form, button))?.Name)
        End Using
    End Sub

    <Theory>
    <InlineData("frmHome2")>
    <InlineData("frmHome3")>
    <InlineData("frmInfo")>
    <InlineData("frmDisclaimer")>
    Public Sub BackClosesThePage(ByVal page As String)
        Using form As Form = Screen(page)
            ' Shown first so that Back has a visible page to close.
            form.Show()
            Press(form, "btnBack")
            Assert.False(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub StartShowsTheMenuAfterTheSplashAndExitEndsTheProgram()
        Dim splashHidden As Boolean
        ' A Windows Forms timer ticks on the UI thread inside the message loop that Main runs, so
        ' it can act while Main is blocked.
        Dim watch As New Timer With {.Interval = 100}
        AddHandler watch.Tick, Sub()
                                   Dim home As Form = Application.OpenForms.OfType(Of frmHome)().FirstOrDefault()
                                   If home IsNot Nothing AndAlso home.Visible Then
                                       watch.Stop()
                                       ' Single throws unless exactly one splash form is still
                                       ' open, so the splash must be hidden rather than closed by
                                       ' the time the menu shows.
                                       splashHidden = Not Application.OpenForms.OfType(Of frmSplash)().Single().Visible
                                       Press(home, "btnExit")
                                   End If
                               End Sub
        watch.Start()
        frmSplash.Main()
        watch.Dispose()
        Assert.True(splashHidden)
        ' An empty OpenForms after Main returns shows that Exit left no form behind, including the
        ' hidden splash.
        Assert.Empty(Application.OpenForms)
    End Sub

End Class
