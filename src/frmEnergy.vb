''' <summary>
''' Energy unit converter form: the digit and point buttons build a number as text in txtInput,
''' cbxOrigUnit picks one of four joule, millijoule and kilojoule conversions, and equals parses the
''' text as a Decimal, multiplies it by that pair's fixed factor and writes the product to
''' txtResult. The user must enter a value and choose a unit before pressing equals. Clear resets
''' the fields. Back resets them and closes the form. Transfer copies the result back into the
''' input, so conversions can be chained.
''' </summary>
Public Class frmEnergy

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        ' Digits are appended as text, and txtInput is the only place the typed value is held
        ' until equals parses it.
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
        ' A second point is not blocked here, so "1.2.3" fails the numeric check when equals is
        ' pressed.
        txtInput.Text = txtInput.Text & "."
    End Sub

    ''' <summary>
    ''' Resets the unit and the result too, so the next equals needs a fresh unit choice.
    ''' </summary>
    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        txtResult.Text = ""
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' The result is left as it is, and Me.Close ends the form.
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        Me.Close()


    End Sub

    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click

        ' This check keeps CDec from throwing on empty or non-numeric input.
        If IsNumeric(txtInput.Text) Then
            ' IsNumeric can accept values beyond the Decimal range, so CDec or the multiplication
            ' may still overflow, and the Catch below handles that.
            Try
                Dim inputValue As Decimal
                inputValue = CDec(txtInput.Text)

                Dim result As Decimal

                ' Each case must match the list items in the designer character for character,
                ' including the double spaces. With no match, such as an empty or typed-in unit, the
                ' error message is shown.
                Select Case (cbxOrigUnit.Text)
                    Case "Joule  >  Millijoule"
                        ' For example, 3 joules gives 3000 millijoules.
                        result = inputValue * 1000
                    Case "Millijoule  >  Joule"
                        ' For example, 2500 millijoules gives 2.5 joules.
                        result = inputValue * 0.001
                    Case "Millijoule  >  Kilojoule"
                        ' For example, 250000 millijoules gives 0.25 kilojoules.
                        result = inputValue * 0.000001
                    Case "Kilojoule  >  Millijoule"
                        ' For example, 1.5 kilojoules gives 1500000 millijoules.
                        result = inputValue * 1000000
                    Case Else
                        ' Exit Sub leaves txtResult holding whatever it showed before.
                        MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
                        Exit Sub


                End Select
                ' The Decimal is converted implicitly to text using the current culture's number
                ' format.
                txtResult.Text = result
            Catch ex As OverflowException
                MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
            End Try
        Else
            ' Reached for empty text or text that IsNumeric rejects, such as "1.2.3".
            MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
        End If
    End Sub

    ''' <summary>
    ''' This handler takes no parameters, which Visual Basic allows for a Handles clause.
    ''' </summary>
    Private Sub Transfer() Handles itemTransfer.Click
        ' If the result is empty, this clears the input.
        txtInput.Text = txtResult.Text
    End Sub

End Class
