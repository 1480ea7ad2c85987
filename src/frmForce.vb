''' <summary>
''' A keypad form that converts force values between a few unit pairs. The digit and decimal buttons
''' build a number as text in txtInput, and the unit pair is chosen in cbxOrigUnit. btnEquals checks
''' and converts that text, multiplies it by the factor for the chosen pair, and writes the result
''' to txtResult. Transfer copies the result back into the input so another conversion can follow.
''' The three text boxes are the form's only shared state.
''' </summary>
Public Class frmForce

    ''' <summary>
    ''' Each keypad handler only appends a character, so a second "." is not blocked here; btnEquals
    ''' rejects such text through IsNumeric.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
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

    Private Sub btnDecimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecimal.Click
        txtInput.Text = txtInput.Text + "."

    End Sub

    ''' <summary>
    ''' Clears input, unit choice and result together.
    ''' </summary>
    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        txtResult.Text = ""
    End Sub

    ''' <summary>
    ''' Unlike btnC, this leaves txtResult as it is before the form closes.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        Me.Close()
    End Sub

    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click

        Dim inputValue As Decimal
        Dim outputValue As Decimal

        ' IsNumeric gates the implicit string-to-Decimal assignment below, so text such as "1.2.3"
        ' or an empty box goes straight to the error message.
        If IsNumeric(txtInput.Text) Then

            Try
                ' A value outside Decimal's range fails here with OverflowException, which the
                ' Catch turns into the same message.
                inputValue = txtInput.Text

                ' Each Case string must match the designer's item text exactly, double spaces
                ' included. Text that matches no case shows the error message.
                Select Case cbxOrigUnit.Text
                    Case "Dyne  >  Gram-Force" ' dyne  →  gram-force
                        ' For example, 500 dyne × 0.001019716213 = 0.5098581065 gram-force.
                        outputValue = inputValue * 0.001019716213
                    Case "Gram-Force  >  Dyne" ' gram-force  →  dyne
                        outputValue = inputValue * 980.665
                    Case "Meganewton  >  Newton" ' meganewton  →  newton
                        ' Scaling by 1000000 can push a large but valid input past Decimal's
                        ' range, which also ends in the Catch.
                        outputValue = inputValue * 1000000
                    Case "Newton  >  Meganewton" ' newton  →  meganewton
                        outputValue = inputValue * 0.000001
                    Case Else
                        MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
                        Exit Sub
                End Select

                txtResult.Text = CStr(outputValue)
            Catch ex As OverflowException
                MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
            End Try
        Else
            MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
        End If


    End Sub

    Private Sub Transfer() Handles itemTransfer.Click
        ' An empty result leaves the input empty, so the next btnEquals shows the error message.
        txtInput.Text = txtResult.Text

    End Sub


End Class
