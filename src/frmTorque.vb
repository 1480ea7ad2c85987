''' <summary>
''' Implements a keypad-driven converter: the digit and point buttons build a number as text in
''' txtInput, and the equals button parses it, multiplies it by a factor chosen from the unit pair
''' in cbxOrigUnit, and shows the product in txtResult. The only shared state is the text of these
''' three controls. Transfer copies the result back into the input so conversions can be chained.
''' The clear button empties all three fields, while the back button empties the input and unit and
''' then closes the form.
''' </summary>
Public Class frmTorque

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        ' Each keypad button appends its character to the end of the input text, and the decimal
        ' button does the same.
        txtInput.Text = txtInput.Text & "1"
    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        txtInput.Text = txtInput.Text & "2"
    End Sub

    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        txtInput.Text = txtInput.Text & "3"
    End Sub

    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        txtInput.Text = txtInput.Text & "4"
    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        txtInput.Text = txtInput.Text & "5"
    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        txtInput.Text = txtInput.Text & "6"
    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        txtInput.Text = txtInput.Text & "7"
    End Sub

    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        txtInput.Text = txtInput.Text & "8"
    End Sub

    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        txtInput.Text = txtInput.Text & "9"
    End Sub

    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        txtInput.Text = txtInput.Text & "0"
    End Sub

    Private Sub btnDecimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecimal.Click
        txtInput.Text = txtInput.Text & "."
    End Sub

    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        ' Resets the input, the unit selection and the result, so the next press of equals starts
        ' from nothing.
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        txtResult.Text = ""
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' The input and unit are cleared before closing, but the result text is left as it was.
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        Me.Close()
    End Sub

    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click
        Dim inputVal As Decimal
        Dim resultVal As Decimal

        ' Empty or non-numeric input fails this check and goes straight to the error message
        ' below.
        If IsNumeric(txtInput.Text) Then
            Try
                ' The string is converted to Decimal implicitly; a value too large for Decimal,
                ' here or in the multiplication, raises the OverflowException caught below.
                inputVal = txtInput.Text
                ' Each Case must match a combo item exactly, double spaces included; any other text
                ' falls through to the error message.
                Select Case cbxOrigUnit.Text
                    Case "N/m  >  P/ft"
                        ' The factor literals are Double, so the product is computed as Double
                        ' before being stored. For example, 10 gives 7.3756214728, and each pair's
                        ' two factors are near reciprocals.
                        resultVal = inputVal * 0.73756214728
                    Case "P/ft  >  N/m"
                        resultVal = inputVal * 1.355817952
                    Case "N/m  >  Kg/m"
                        resultVal = inputVal * 0.1019716213
                    Case "Kg/m  >  N/m"
                        resultVal = inputVal * 9.80665
                    Case Else
                        MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", vbInformation, "Error")
                        Exit Sub
                End Select
                ' For example, input 2 with "Kg/m  >  N/m" gives 2 × 9.80665 = 19.6133.
                txtResult.Text = resultVal
            Catch ex As OverflowException
                MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", vbInformation, "Error")
            End Try
        Else
            MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", vbInformation, "Error")
        End If
    End Sub

    Private Sub Transfer() Handles itemTransfer.Click
        ' Overwrites the input with the current result, so an empty result also empties the input.
        txtInput.Text = txtResult.Text
    End Sub
End Class
