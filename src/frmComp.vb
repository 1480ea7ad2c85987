Option Explicit On

''' <summary>
''' Form for the whole converter. Keypad keys are PictureBoxes, so each digit is appended through
''' its Click handler rather than typed.
''' </summary>
Public Class frmComp

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        'Used to display number 1 on the keypad click and
        'add it to the end of the string in the input text box
        txtInput.Text = txtInput.Text + "1"

    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        'Used to display number 2 on the keypad click and
        'add it to the end of the string in the input text box
        txtInput.Text = txtInput.Text + "2"

    End Sub

    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        'Used to display number 3 on the keypad click and
        'add it to the end of the string in the input text box
        txtInput.Text = txtInput.Text + "3"

    End Sub

    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        'Used to display number 4 on the keypad click and
        'add it to the end of the string in the input text box
        txtInput.Text = txtInput.Text + "4"

    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        'Used to display number 5 on the keypad click and
        'add it to the end of the string in the input text box
        txtInput.Text = txtInput.Text + "5"

    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        'Used to display number 6 on the keypad click and
        'add it to the end of the string in the input text box
        txtInput.Text = txtInput.Text + "6"

    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        'Used to display number 7 on the keypad click and
        'add it to the end of the string in the input text box
        txtInput.Text = txtInput.Text + "7"

    End Sub

    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        'Used to display number 8 on the keypad click and
        'add it to the end of the string in the input text box
        txtInput.Text = txtInput.Text + "8"

    End Sub

    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        'Used to display number 9 on the keypad click and
        'add it to the end of the string in the input text box
        txtInput.Text = txtInput.Text + "9"

    End Sub

    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        'Used to display number 0 on the keypad click and
        'add it to the end of the string in the input text box
        txtInput.Text = txtInput.Text + "0"

    End Sub

    ''' <summary>
    ''' The key can be pressed more than once, and the Equals check then rejects the value.
    ''' </summary>
    Private Sub btnDecimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecimal.Click
        'Used to display a decimal point on the keypad click and
        'add it to the end of the string in the input text box
        txtInput.Text = txtInput.Text + "."

    End Sub

    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        'Used to clear the data from all textboxes, user is essentially restating the program.
        txtInput.Text = ""
        ' Emptying the unit means the next Equals matches no conversion until one is picked again.
        cbxOrigUnit.Text = ""
        txtResult.Text = ""
    End Sub

    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.Click
        'Used to clear the input data and close the form.
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        Me.Close()
    End Sub

    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click

        'declare variables
        Dim origVal, result As Decimal

        ' Only the input is checked here. An empty input or one with two decimal points from the
        ' keypad fails this test and shows the message.
        If IsNumeric(txtInput.Text) Then
            Try
                'parse the input text to decimal to allow for '.' signs
                origVal = CDec(txtInput.Text)

                'calculate and display
                Select Case cbxOrigUnit.Text

                    ' Each Case string must match a combo box item exactly, including the two spaces
                    ' on each side of the ">".
                    Case "Bit  >  Byte"
                        'if user selects - Bit > Byte from the drop-down list,
                        'multiply the input value by (1/8) and display result

                        result = origVal * 0.125

                    Case "Byte  >  Bit"
                        'if user selects - Byte > Bit from the drop-down list,
                        'multiply the input value by (8) and display result

                        result = origVal * 8

                    ' The units step by 1024, not 1000: 2048 bytes gives 2 Kb.
                    Case "Byte  >  Kb"
                        'if user selects - Byte > Kb from the drop-down list,
                        'multiply the input value by (1/1024) and display result

                        result = origVal * 0.0009765625

                    Case "Kb  >  Byte"
                        'if user selects - Kb > Byte from the drop-down list,
                        'multiply the input value by (1024) and display result

                        result = origVal * 1024

                    Case "Kb  >  Mb"
                        'if user selects - Kb > Mb from the drop-down list,
                        'multiply the input value by (1/1024) and display result

                        result = origVal * 0.0009765625

                    Case "Mb  >  Kb"
                        'if user selects - Mb > Kb from the drop-down list,
                        'multiply the input value by (1024) and display result

                        result = origVal * 1024

                    Case "Mb  >  Gb"
                        'if user selects - Mb > Gb from the drop-down list,
                        'multiply the input value by (1/1024) and display result

                        result = origVal * 0.0009765625

                    Case "Gb  >  Mb"
                        'if user selects - Gb > Mb from the drop-down list,
                        'multiply the input value by (1024) and display result

                        result = origVal * 1024

                    Case Else
                        MsgBox("Please ensure input value is a number and" & _
                                  " that only a unit option from the drop down" & _
                                  " menu is selected", MsgBoxStyle.Information, "Error")
                        Exit Sub

                End Select
                ' An empty or typed unit matches no Case and shows the error message instead.
                txtResult.Text = result
            Catch ex As OverflowException
                MsgBox("Please ensure input value is a number and" & _
                          " that only a unit option from the drop down" & _
                          " menu is selected", MsgBoxStyle.Information, "Error")
            End Try

            Else
            'execute error message
            MsgBox("Please ensure input value is a number and" & _
                      " that only a unit option from the drop down" & _
                      " menu is selected", MsgBoxStyle.Information, "Error")
        End If

    End Sub

    ''' <summary>
    ''' Reached from the context menu on txtResult. It copies the shown text.
    ''' </summary>
    Private Sub Transfer() Handles itemTransfer.Click
        'This function is used to copy the result to the input text box for further calculation

        txtInput.Text = txtResult.Text
    End Sub

End Class
