''' <summary>
''' Works as a keypad-driven volume converter. The digit and decimal buttons append characters to
''' the input box, the combo box picks a direction of conversion, and Equals multiplies the input by
''' a fixed factor for that direction and writes the product to the result box. Clear empties the
''' input, unit and result boxes, while Back empties only the input and unit before closing the
''' form. Transfer copies the last result into the input so it can be converted again, and no state
''' is kept outside the controls.
''' </summary>
Public Class frmVolume

    ''' <summary>
    ''' The digit buttons only append text. The input is checked only when Equals is pressed.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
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

    ''' <summary>
    ''' A second decimal point is accepted here. Text such as "1..2" then fails IsNumeric in
    ''' btnEquals_Click, which shows the error message.
    ''' </summary>
    Private Sub btnDecimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecimal.Click
        txtInput.Text = txtInput.Text & "."
    End Sub

    ''' <summary>
    ''' Unlike Back, this also clears the result box and leaves the form open.
    ''' </summary>
    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        txtResult.Text = ""

    End Sub

    ''' <summary>
    ''' The result box is not cleared before the form closes.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        Me.Close()
    End Sub

    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click
        Dim decInput As Decimal
        Dim decResult As Decimal
        ' Non-numeric or empty input skips the Try and goes straight to the Else message.
        If IsNumeric(txtInput.Text) Then
            Try
                ' Converts the text to Decimal implicitly, and a value too large for Decimal
                ' raises the OverflowException caught below. For example, "2" with "Gallon (US)  >
                ' Ltr" gives 2 * 3.785411784 = 7.570823568.
                decInput = txtInput.Text
                ' Each Case string must match a combo item in the designer character for character,
                ' including the double spaces. An empty or unmatched selection shows the error
                ' message.
                Select Case cbxOrigUnit.Text
                    Case "Cube-Inch  >  Cube-Cm"
                        decResult = (decInput * 16.387064)
                    Case "Cube-Cm  >  Cube-Inch"
                        decResult = (decInput * 0.061023744095)
                    Case "Cube-Foot  >  Cube-Mtr"
                        decResult = (decInput * 0.028316846592)
                    Case "Cube-Mtr  >  Cube-Foot"
                        decResult = (decInput * 35.314666721)
                    Case "Gallon (US)  >  Ltr"
                        decResult = (decInput * 3.785411784)
                    Case "Ltr  >  Gallon (US)"
                        decResult = (decInput * 0.26417205236)
                    Case "Ltr  >  Milli-Ltr"
                        decResult = (decInput * 1000)
                    Case "Milli-Ltr  >  Ltr"
                        decResult = (decInput * 0.001)
                    Case "Ltr  >  Ounce (US)"
                        decResult = (decInput * 33.814022701)
                    ' This Case string has only one space before the arrow, unlike the others, so
                    ' the combo item must use that same spacing to match.
                    Case "Ounce (US) >  Ltr"
                        decResult = (decInput * 0.029573529563)
                    Case Else
                        ' Exit Sub returns before txtResult is written, so any earlier result
                        ' stays on screen.
                        MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Error")
                        Exit Sub
                End Select
                ' Converts the Decimal back to text implicitly for display.
                txtResult.Text = (decResult)
            Catch ex As OverflowException
                MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Error")
            End Try
        Else : MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Error")
        End If
    End Sub

    ''' <summary>
    ''' Runs from the itemTransfer click. After the result is copied in, choosing another unit and
    ''' pressing Equals chains conversions, for example 1 Ltr to 1000 Milli-Ltr and back to 1 Ltr.
    ''' </summary>
    Private Sub Transfer() Handles itemTransfer.Click
        txtInput.Text = txtResult.Text
    End Sub
End Class
