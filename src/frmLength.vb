' Converts a length typed on an on-screen keypad into another unit. Digit and decimal buttons
' build a number in txtInput, and cbxOrigUnit picks a conversion pair. Equals multiplies the input
' by a fixed factor and writes the product to txtResult. Transfer copies that result back into the
' input so conversions can be chained.
Imports Microsoft.VisualBasic
Imports System.Math

Public Class frmLength

    ''' <summary>
    ''' Each keypad handler only appends its character, with no length limit or format check.
    ''' Validation waits until Equals.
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
    ''' A second decimal point is still appended, and the resulting text fails IsNumeric in
    ''' btnEquals_Click.
    ''' </summary>
    Private Sub btnDecimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecimal.Click
        txtInput.Text = txtInput.Text & "."
    End Sub

    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        ' This also clears the unit choice, so pressing Equals again without picking a unit shows
        ' the error message.
        txtInput.Text = "" : cbxOrigUnit.Text = "" : txtResult.Text = ""
    End Sub

    ''' <summary>
    ''' Input and unit are cleared before the form closes, but txtResult is left as it was.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        Me.Close()
    End Sub


    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click
        Dim InputVal As Double
        Dim Answer As Double
        ' IsNumeric is checked first so that CDbl cannot throw on text such as "" or "1.2.3". Both
        ' parse the text using the current culture.
        If IsNumeric(txtInput.Text) Then
            InputVal = CDbl(txtInput.Text)
            ' Each Case string must match the designer's list item text exactly, including the
            ' double spaces around ">". If no unit is picked, or the text matches no Case, the
            ' error message is shown.
            Select Case cbxOrigUnit.Text
                ' Every pair is one multiplication. For example, 5 with "Km  >  Mi" gives 5 *
                ' 0.6214 = 3.107, and 2 with "Inch  >  Cm" gives 5.08.
                Case "Km  >  Mi"
                    Answer = InputVal * 0.6214
                Case "Mi  >  Km"
                    Answer = InputVal * 1.609
                Case "Cm  >  Inch"
                    Answer = InputVal * 0.3937
                Case "Inch  >  Cm"
                    Answer = InputVal * 2.54
                Case "Feet  >  Cm"
                    Answer = InputVal * 30.48
                Case "Cm  >  Feet"
                    Answer = InputVal * 0.032808399
                Case "Feet  >  Metres"
                    Answer = InputVal * 0.3048
                Case "Metres  >  Feet"
                    Answer = InputVal * 3.2808
                Case "Cm  >  MM"
                    Answer = InputVal * 10
                Case "MM  >  Cm"
                    Answer = InputVal * 0.1
                Case "Km  >  Metres"
                    Answer = InputVal * 1000
                Case "Metres  >  Km"
                    Answer = InputVal * 0.001
                Case "Metres  >  Yards"
                    Answer = InputVal * 1.0936
                Case "Yards  >  Metres"
                    Answer = InputVal * 0.9144
                ' This branch is reached only when the number is valid but the unit text is not a
                ' listed pair. Exit Sub leaves txtResult unchanged.
                Case Else
                    MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Error")
                    Exit Sub
            End Select
            ' The Double is converted to text implicitly, so full precision and the current
            ' culture's decimal separator appear.
            txtResult.Text = Answer
        Else
            MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Error")
        End If
    End Sub

    ''' <summary>
    ''' The handler takes no parameters, which VB allows for event handlers. Because the factors are
    ''' rounded, chaining does not return the starting value exactly: 10 Km to Mi gives 6.214, and
    ''' Mi back to Km gives 9.998326.
    ''' </summary>
    Private Sub Transfer() Handles itemTransfer.Click
        txtInput.Text = txtResult.Text
    End Sub
End Class
