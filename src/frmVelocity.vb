''' <summary>
''' A keypad-driven speed converter: the digit and decimal buttons build a number as text in
''' txtInput, and Equals checks it, picks a multiplier from the unit text in cbxOrigUnit and writes
''' the product to txtResult. The three controls' text is the only state the handlers share.
''' Transfer copies a result back into the input so that conversions can be chained.
''' </summary>
Public Class frmVelocity

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        ' Each key only appends to the text; the input is checked only when Equals is pressed.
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
        ' The point is appended even if one is already there, so "1.2." fails IsNumeric and Equals
        ' shows the error message.
        txtInput.Text = txtInput.Text & "."
    End Sub
    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        txtInput.Text = ""
        ' Clearing the unit text means a later Equals needs a new choice, or it shows the error message.
        cbxOrigUnit.Text = ""
        txtResult.Text = ""
    End Sub
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        Close()
    End Sub
    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click

        Dim origUnit As String
        Dim origVal As Double
        Dim results As Double

        ' Empty input fails this test, so pressing Equals before any key shows the error message.
        If (IsNumeric(txtInput.Text)) = True Then

            origVal = CType(txtInput.Text, Double)
            origUnit = cbxOrigUnit.Text

            ' These strings must match the designer's combo items exactly, including the double
            ' spaces around ">". Any other text matches no case and shows the error message.
            Select Case origUnit
                Case "Kph  >  Mph"
                    ' For example, an input of 100 gives 100 * 0.6214 = 62.14.
                    results = (origVal * 0.6214)
                Case "Mph  >  Kph"
                    results = (origVal * 1.609)
                Case "Metres/s  >  Feet/s"
                    results = (origVal * 3.2808)
                Case "Feet/s  >  Metres/s"
                    results = (origVal * 0.3048)
                Case "Metres/s  >  Kph"
                    results = (origVal * 3.6)
                Case "Kph  >  Metres/s"
                    ' For example, an input of 36 gives 36 * 0.2778 = 10.0008.
                    results = (origVal * 0.2778)

                Case Else
                    MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
                    ' Leaving here keeps whatever txtResult already showed from an earlier
                    ' conversion.
                    Exit Sub

            End Select
            txtResult.Text = CType(results, String)
        Else

            MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")

        End If

    End Sub

    Private Sub Transfer() Handles itemTransfer.Click
        ' Chaining example: 100 with "Kph  >  Mph" gives 62.14, and after Transfer, "Mph  >  Kph"
        ' gives 62.14 * 1.609 = 99.98326.
        txtInput.Text = txtResult.Text
    End Sub

End Class
