''' <summary>
''' Converts pressure values between psi, Pascal, Hectopascal and Bar, entered on an on-screen
''' keypad. The digit and decimal buttons build the value as text in txtInput. The equals button
''' parses that text, multiplies it by a factor chosen from the unit combo box text and writes the
''' product to txtResult. The transfer item copies a result back into the input so conversions can
''' be chained, such as Bar to Pascal and then Pascal to psi.
''' </summary>
Public Class frmPressure

    'Procedure for button 1 to 0
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        ' Appends to the existing text so digits build up left to right; nothing is checked until
        ' equals is pressed.
        txtInput.Text = txtInput.Text + "1"
    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        txtInput.Text = txtInput.Text + "2"
    End Sub

    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        txtInput.Text = txtInput.Text + "3"
    End Sub

    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        txtInput.Text = txtInput.Text + "4"
    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        txtInput.Text = txtInput.Text + "5"
    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        txtInput.Text = txtInput.Text + "6"
    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        txtInput.Text = txtInput.Text + "7"
    End Sub

    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        txtInput.Text = txtInput.Text + "8"
    End Sub

    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        txtInput.Text = txtInput.Text + "9"
    End Sub

    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        txtInput.Text = txtInput.Text + "0"
    End Sub
    'Procedure for decimal
    Private Sub btnDecimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecimal.Click
        ' Repeated presses add more points, and text such as 1.2.3 then fails the IsNumeric test
        ' in the conversion and shows the error message.
        txtInput.Text = txtInput.Text + "."
    End Sub
    'Procedure for clear all
    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        ' Clearing the unit text means the next equals press falls to Case Else until a unit is
        ' picked again.
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        txtResult.Text = ""
    End Sub
    'Procedure for back
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        ' Input and unit are reset before closing, while the result box keeps its text.
        Me.Close()
    End Sub
    'Procedure for conversion
    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click

        Dim input As Decimal
        Dim output As Decimal


        ' Guards the implicit string to Decimal conversion below, and an empty input box also
        ' fails this test.
        If IsNumeric(txtInput.Text) Then

            Try
                ' Implicit conversion from text, where a value outside the Decimal range raises
                ' OverflowException, which is caught below.
                input = txtInput.Text

                ' Each case must match the combo box item text exactly, double spaces included; with
                ' no match, the error message is shown.
                Select Case cbxOrigUnit.Text

                    Case "psi  >  Pascal"
                        'psi to Pascal (N/m^2)
                        output = input * 6894.75728

                    Case "Pascal  >  psi"
                        'Pascal (N/m^2) to psi
                        output = input * 0.00014503773801

                    Case "Hectopascal  >  Pascal"
                        'Hectopascal to Pascal (N/m^2)
                        output = input * 100

                    Case "Pascal  >  Hectopascal"
                        'Pascal (N/m^2) to Hectopascal
                        output = input * 0.01

                    Case "Pascal  >  Bar"
                        'Pascal (N/m^2) to Bar
                        output = input * 0.00001

                    Case "Bar  >  Pascal"
                        'Bar to Pascal (N/m^2)
                        output = input * 100000

                    Case Else
                        MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
                        Exit Sub

                End Select

                ' Reached only when a case matched, because Case Else exits and leaves any earlier
                ' result in place.
                txtResult.Text = output
            Catch ex As OverflowException
                ' Multiplying a very large input by a factor such as 100000 can also overflow
                ' Decimal and lands here.
                MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
            End Try

        Else

            MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")

        End If

    End Sub
    'Transfer Procedure
    Private Sub Transfer() Handles itemTransfer.Click
        ' Copies whatever txtResult holds, so the next equals press converts the previous result
        ' with the newly selected unit.
        txtInput.Text = txtResult.Text
    End Sub
End Class
