''' <summary>
''' A calculator-style form for converting area units. The digit and decimal buttons build a number
''' as text in txtInput. The equals handler validates that text, multiplies it by a fixed factor
''' chosen from the selected unit pair in cbxOrigUnit, and writes the product to txtResult. The
''' transfer item copies the result back into the input, so one result can feed a further
''' conversion. Clear and Back reset the fields, and Back also closes the form.
''' </summary>
Public Class frmArea

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        ' Digit buttons only append text and never validate it; btnEquals_Click checks the whole
        ' string with IsNumeric before converting it.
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
        ' A second point can be appended, for example "1.2.3"; IsNumeric rejects that string
        ' later, so no conversion runs.
        txtInput.Text = txtInput.Text & "."
    End Sub

    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click

        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        txtResult.Text = ""

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        ' Unlike btnC, this leaves txtResult as it is before the form closes.
        txtInput.Text = ""
        cbxOrigUnit.Text = ""

        Close()
    End Sub

    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click

        Dim decOrig As Decimal
        Dim decNew As Decimal

        'Check is input is number
        If IsNumeric(txtInput.Text) = True Then

            Try
                ' Set input as number
                decOrig = txtInput.Text

                ' Each case string must match a list item from the designer exactly, double spaces
                ' included. Text that matches no case shows the error message.
                Select Case cbxOrigUnit.Text
                    Case "Acres  >  Hectares"
                        ' The factor is a Double literal, so the product is a Double that is
                        ' converted back to Decimal; for example, 10 acres gives 4.047 hectares.
                        decNew = decOrig * 0.4047

                    Case "Hectares  >  Acres"
                        decNew = decOrig * 2.471

                    Case "Sq/Inch  >  Sq/Cm"
                        decNew = decOrig * 6.4516

                    Case "Sq/Cm  >  Sq/Inch"
                        decNew = decOrig * 0.155

                    Case "Sq/Feet  >  Sq/Metres"
                        decNew = decOrig * 0.0929

                    Case "Sq/Metres  >  Sq/Feet"
                        decNew = decOrig * 10.76391

                    Case "Sq/Metres  >  Sq/Cm"
                        ' A very large input multiplied by 10000 can exceed Decimal's range on
                        ' that conversion back, which raises the OverflowException caught below.
                        decNew = decOrig * 10000

                    Case "Sq/Cm  >  Sq/Metres"
                        decNew = decOrig * 0.0001

                    Case "Sq/Ft  >  Acres"
                        ' The factor is rounded, so it is not the exact inverse of 43560: 43560 sq
                        ' ft gives 0.9999999504, not 1.
                        decNew = decOrig * 0.00002295684

                    Case "Acres  >  Sq/Ft"
                        decNew = decOrig * 43560

                    Case Else
                        MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
                        ' Leaving here keeps any earlier value in txtResult unchanged.
                        Exit Sub

                End Select

                txtResult.Text = decNew
            Catch ex As OverflowException
                MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
            End Try

        Else
            MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
        End If

    End Sub


    ''' <summary>
    ''' Copies the displayed result, not a stored Decimal, so the next conversion parses the same
    ''' text again.
    ''' </summary>
    Private Sub Transfer() Handles itemTransfer.Click

        txtInput.Text = txtResult.Text

    End Sub
End Class
