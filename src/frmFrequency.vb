''' <summary>
''' A frequency converter form driven by an on-screen keypad. The digit and decimal buttons append
''' characters to txtInput. btnEquals parses that text as a Decimal, multiplies it by a factor
''' picked from the exact text of cbxOrigUnit and writes the product to txtResult. btnC clears all
''' three controls, btnBack clears the input and unit and then closes the form, and Transfer copies
''' the result back into the input so it can be converted again, for example Hertz to K/Htz and then
''' K/Htz to M/Htz.
''' </summary>
Public Class frmFrequency
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click

        ' Digits are always added at the end of the text, not at the cursor, so clicks build the
        ' number left to right.
        txtInput.Text += "1"

    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click

        txtInput.Text += "2"

    End Sub

    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click

        txtInput.Text += "3"

    End Sub

    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click

        txtInput.Text += "4"

    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click

        txtInput.Text += "5"

    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click

        txtInput.Text += "6"

    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click

        txtInput.Text += "7"

    End Sub
    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click

        txtInput.Text += "8"

    End Sub

    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click

        txtInput.Text += "9"

    End Sub

    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click

        txtInput.Text += "0"

    End Sub
    Private Sub btnDecimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecimal.Click

        ' A second point is appended too; text such as 1.2.3 then fails the IsNumeric check in
        ' btnEquals, which shows the error message.
        txtInput.Text += "."

    End Sub

    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click


        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        txtResult.Text = ""


    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        ' txtResult is left as it is before the form closes.
        txtInput.Text = ""
        cbxOrigUnit.Text = ""

        Me.Close()


    End Sub

    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click


        Dim Original As Decimal
        Dim Converted As Decimal

        If IsNumeric(txtInput.Text) Then

            Try
                ' The IsNumeric check above guards this implicit String to Decimal conversion; a number
                ' too large for a Decimal throws the OverflowException caught below.
                Original = txtInput.Text

                ' Matches the exact item text, double spaces included; when the text matches no case,
                ' as after clearing, the error message is shown instead of a result.
                Select Case cbxOrigUnit.Text

                    Case "Hertz  >  K/Htz"

                        ' The factors are Double literals, so each product is computed as a Double
                        ' and converted back to Decimal on assignment. Example: 2500 Hz gives 2.5
                        ' K/Htz.
                        Converted = Original * 0.001

                    Case "K/Htz  >  Hertz"

                        ' Input near the Decimal maximum still multiplies fine as a Double, but
                        ' converting the product back to Decimal throws the OverflowException
                        ' caught below.
                        Converted = Original * 1000

                    Case "K/Htz  >  M/Htz"

                        Converted = Original * 0.001

                    Case "M/Htz  >  K/Htz"

                        Converted = Original * 1000

                    Case "Hertz  >  RPM"

                        ' Example: 50 Hz gives 3000.
                        Converted = Original * 60

                    Case "RPM  >  Hertz"

                        ' This is a rounded 1/60, so 3000 RPM gives about 50.000000001 rather than
                        ' exactly 50.
                        Converted = Original * 0.016666666667

                    Case Else

                        MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
                        Exit Sub

                End Select

                ' Implicit Decimal to String conversion, formatted with the current culture.
                txtResult.Text = Converted
            Catch ex As OverflowException
                ' Reached when the typed number or the converted product is outside the Decimal
                ' range.
                MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
            End Try

        Else
            ' Also reached for empty input, since IsNumeric returns False for it.
            MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")

        End If

    End Sub
    Private Sub Transfer() Handles itemTransfer.Click
        ' Copied without checking, so an empty result leaves an empty input.
        txtInput.Text = txtResult.Text
    End Sub
End Class
