''' <summary>
''' Turns keypad presses into a number typed as text, converts it between Celsius and Fahrenheit,
''' and shows the result. The digit and decimal buttons only append characters to txtInput and do no
''' checking, so bad text such as "1..2" is caught only when Equals runs IsNumeric. Equals reads
''' txtInput and the unit chosen in cbxOrigUnit, then either writes the converted value to txtResult
''' or shows an information box. Transfer copies the result back into the input, so a result can be
''' converted again. C clears all three fields, while Back clears only the input and unit before
''' closing the form.
''' </summary>
Public Class frmTemp
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Me.txtInput.Text = Me.txtInput.Text & "1"
    End Sub
    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Me.txtInput.Text = Me.txtInput.Text & "2"
    End Sub
    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        Me.txtInput.Text = Me.txtInput.Text & "3"
    End Sub
    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Me.txtInput.Text = Me.txtInput.Text & "4"
    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        Me.txtInput.Text = Me.txtInput.Text & "5"
    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        Me.txtInput.Text = Me.txtInput.Text & "6"
    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        Me.txtInput.Text = Me.txtInput.Text & "7"
    End Sub

    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        Me.txtInput.Text = Me.txtInput.Text & "8"
    End Sub

    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        Me.txtInput.Text = Me.txtInput.Text & "9"
    End Sub

    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        Me.txtInput.Text = Me.txtInput.Text & "0"
    End Sub

    ''' <summary>
    ''' A second point is not blocked here; the text then fails IsNumeric when Equals runs.
    ''' </summary>
    Private Sub btnDecimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecimal.Click
        Me.txtInput.Text = Me.txtInput.Text & "."
    End Sub

    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        Me.txtInput.Text = ""
        Me.cbxOrigUnit.Text = ""
        Me.txtResult.Text = ""
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.txtInput.Text = ""
        Me.cbxOrigUnit.Text = ""
        Me.Close()
    End Sub

    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click
        Dim Input As Double
        Dim Output As Double
        If (IsNumeric(Me.txtInput.Text) = True) Then

            ' This runs only after IsNumeric has accepted the text, and the String is converted
            ' implicitly to Double.
            Input = Me.txtInput.Text
            ' The cases must match the combo box items character for character, including the
            ' double spaces. Any other unit text matches no case and shows the error message.
            Select Case Me.cbxOrigUnit.Text
                Case "Celsius  >  Fahrenheit"
                    ' The / operator divides as floating point, so 9 / 5 is 1.8, not 1. For
                    ' example, 100 becomes 1.8 * 100 + 32 = 212.
                    Output = (9 / 5 * Input) + 32
                Case "Fahrenheit  >  Celsius"
                    ' For example, 212 becomes (212 - 32) * 5 / 9 = 100, and -40 stays -40 in both
                    ' directions.
                    Output = ((Input - 32) * 5) / 9
                Case Else
                    MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
                    Exit Sub
            End Select
            Me.txtResult.Text = Output

        Else
            MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
        End If
    End Sub
    Private Sub Transfer() Handles itemTransfer.Click
        ' If no result has been computed yet, this leaves the input empty.
        Me.txtInput.Text = Me.txtResult.Text
    End Sub
End Class
