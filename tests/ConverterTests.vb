''' <summary>
''' Checks the behaviour shared by the converter screens by loading each form by name and driving it
''' through the Ui helpers: keypad typing, Equals with a chosen unit, C, Back and the result's
''' copy-to-input menu item. Equals is pressed inside Modal, so a message box that would block the
''' test is closed and returned. A returned Nothing means the conversion finished without a message.
''' Exact expected strings pin down both the factors and the way the Decimal result is formatted as
''' text.
''' </summary>
Public Class ConverterTests

    Public Shared ReadOnly Property Converters As IEnumerable(Of Object())
        Get
            ' Fifteen screen names, each wrapped in a one-element array because MemberData passes
            ' every array as one set of arguments.
            Return From name In {"frmArea", "frmLength", "frmPower", "frmTemp", "frmVelocity", "frmComp", "frmForce", "frmFrequency",
                                 "frmVolume", "frmWeight", "frmAccel", "frmCook", "frmEnergy", "frmPressure", "frmTorque"}
                   Select New Object() {name}
        End Get
    End Property

    ''' <summary>
    ''' Types the keys before choosing the unit and presses Equals last, returning the message box
    ''' it raised or Nothing.
    ''' </summary>
    Private Shared Function Convert(ByVal form As Form, ByVal keys As String, ByVal unit As String) As Form
        Type(form, keys)
        Dim units As ComboBox = CType(form.Controls("cbxOrigUnit"), ComboBox)
        ' IndexOf gives -1 for a label not in the list, such as "", which leaves no item selected;
        ' the no-unit test relies on this to reach the message.
        units.SelectedIndex = units.Items.IndexOf(unit)
        Return Modal(Sub() Press(form, "btnEquals"))
    End Function

    <Theory>
    <InlineData("frmArea", "2", "Acres  >  Sq/Ft", "87120")>
    <InlineData("frmLength", "1", "Km  >  Mi", "0.6214")>
    <InlineData("frmTemp", "100", "Celsius  >  Fahrenheit", "212")>
    <InlineData("frmVelocity", "100", "Kph  >  Mph", "62.14")>
    <InlineData("frmComp", "2048", "Byte  >  Kb", "2")>
    <InlineData("frmForce", "2", "Gram-Force  >  Dyne", "1961.33")>
    <InlineData("frmFrequency", "2500", "Hertz  >  K/Htz", "2.5")>
    <InlineData("frmVolume", "2", "Cube-Inch  >  Cube-Cm", "32.774128")>
    <InlineData("frmCook", "500", "Milli-Ltr  >  Cup (Metric)", "2")>
    <InlineData("frmEnergy", "2500", "Millijoule  >  Joule", "2.5")>
    <InlineData("frmPressure", "2", "psi  >  Pascal", "13789.51456")>
    <InlineData("frmTorque", "2", "Kg/m  >  N/m", "19.6133")>
    <InlineData("frmPower", "2", "Watt  >  Kilowatt", "0.002")>
    <InlineData("frmPower", "2", "Kilowatt  >  Watt", "2000")>
    <InlineData("frmPower", "2", "Horsepower  >  Kilowatt", "1.4914")>
    <InlineData("frmPower", "2", "Kilowatt  >  Horsepower", "2.682")>
    <InlineData("frmWeight", "2", "Kg  >  Pounds", "4.4092")>
    <InlineData("frmWeight", "2", "Pounds  >  Kg", "0.9072")>
    <InlineData("frmWeight", "2", "Grams  >  Ounces", "0.07054")>
    <InlineData("frmWeight", "2", "Ounces  >  Grams", "56.7")>
    <InlineData("frmWeight", "2", "Stone  >  Kg", "12.7006")>
    <InlineData("frmWeight", "2", "Kg  >  Stone", "0.315")>
    <InlineData("frmAccel", "2", "Metres/s2  >  Feet/s2", "6.5616")>
    <InlineData("frmAccel", "2", "Feet/s2  >  Metres/s2", "0.6096")>
    <InlineData("frmAccel", "2", "G-Force  >  Metres/s2", "19.6133")>
    <InlineData("frmAccel", "2", "Metres/s2  >  G-Force", "0.20394")>
    Public Sub EqualsConvertsTheKeyedValueWithThePickedUnit(ByVal name As String, ByVal keys As String, ByVal unit As String, ByVal expected As String)
        Using form As Form = Screen(name)
            ' Getting Nothing back means no message appeared, so the conversion took one of the
            ' listed cases.
            Assert.Null(Convert(form, keys, unit))
            Assert.Equal(expected, form.Controls("txtResult").Text)
        End Using
    End Sub

    <Theory, MemberData(NameOf(Converters))>
    Public Sub KeypadAppendsEachKeyToTheInput(ByVal name As String)
        Using form As Form = Screen(name)
            Type(form, "1234567890.")
            Assert.Equal("1234567890.", form.Controls("txtInput").Text)
        End Using
    End Sub

    <Theory, MemberData(NameOf(Converters))>
    Public Sub NonNumericInputShowsTheMessageAndNoResult(ByVal name As String)
        Using form As Form = Screen(name)
            ' Uses the first listed unit, so the input is the only possible cause of the message.
            Dim box As Form = Convert(form, "1..2", CType(form.Controls("cbxOrigUnit"), ComboBox).Items(0).ToString())
            Assert.Equal("Error", box?.Text)
            Assert.Equal("", form.Controls("txtResult").Text)
        End Using
    End Sub

    <Theory, MemberData(NameOf(Converters))>
    Public Sub NoUnitShowsTheMessageAndNoResult(ByVal name As String)
        Using form As Form = Screen(name)
            Assert.Equal("Error", Convert(form, "5", "")?.Text)
            Assert.Equal("", form.Controls("txtResult").Text)
        End Using
    End Sub

    <Theory>
    <InlineData("999999999999999999999999999999", "Hertz  >  K/Htz")>
    <InlineData("9999999999999999999999999999", "K/Htz  >  Hertz")>
    Public Sub NumberTooLargeForADecimalShowsTheMessage(ByVal keys As String, ByVal unit As String)
        ' Thirty nines pass IsNumeric but exceed the Decimal range of about 7.9e28, so CDec
        ' overflows. Twenty-eight nines do fit, so that case has to overflow later, in the
        ' conversion itself.
        Using form As Form = Screen("frmFrequency")
            Assert.Equal("Error", Convert(form, keys, unit)?.Text)
            Assert.Equal("", form.Controls("txtResult").Text)
        End Using
    End Sub

    <Theory, MemberData(NameOf(Converters))>
    Public Sub CClearsInputUnitAndResult(ByVal name As String)
        Using form As Form = Screen(name)
            Dim units As ComboBox = CType(form.Controls("cbxOrigUnit"), ComboBox)
            ' Converts first so that all three fields hold text before C is pressed.
            Convert(form, "5", units.Items(0).ToString())
            Press(form, "btnC")
            Assert.Equal({"", "", ""}, {form.Controls("txtInput").Text, units.Text, form.Controls("txtResult").Text})
        End Using
    End Sub

    <Theory, MemberData(NameOf(Converters))>
    Public Sub BackClearsAndCloses(ByVal name As String)
        Using form As Form = Screen(name)
            Dim units As ComboBox = CType(form.Controls("cbxOrigUnit"), ComboBox)
            Dim atClose As String() = Nothing
            ' Captures the fields as the form starts closing, because Back clears them just before
            ' calling Close.
            AddHandler form.FormClosing, Sub() atClose = {form.Controls("txtInput").Text, units.Text}
            ' The form is shown so that Back has a visible window to close and Visible can be
            ' checked afterwards.
            form.Show()
            Type(form, "5")
            units.SelectedIndex = 0
            Press(form, "btnBack")
            Assert.Equal({"", ""}, atClose)
            Assert.False(form.Visible)
        End Using
    End Sub

    <Theory, MemberData(NameOf(Converters))>
    Public Sub UseAsInputValueCopiesTheResultIntoTheInput(ByVal name As String)
        Using form As Form = Screen(name)
            ' Converts first so there is a result to copy into the input.
            Convert(form, "5", CType(form.Controls("cbxOrigUnit"), ComboBox).Items(0).ToString())
            form.Controls("txtResult").ContextMenu.MenuItems(0).PerformClick()
            Assert.Equal(form.Controls("txtResult").Text, form.Controls("txtInput").Text)
        End Using
    End Sub

End Class
