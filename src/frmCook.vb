''' <summary>
''' A keypad form for converting cooking measures: the digit and decimal buttons append characters
''' to txtInput, and btnEquals reads that text as a Decimal, multiplies it by a factor chosen by the
''' exact text of cbxOrigUnit, and shows the product in txtResult. btnC clears the input, the unit
''' and the result, while btnBack clears the input and unit and then closes the form. Transfer
''' copies the result back into the input so conversions can be chained. A non-numeric input, an
''' unrecognised unit text or an overflow all show the same message box.
''' </summary>
Public Class frmCook

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Input Value"

    ''' <summary>
    ''' Each key only appends one character; validation waits for btnEquals, where IsNumeric rejects
    ''' text such as "1.2.3".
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

    Private Sub btnDecimal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDecimal.Click
        txtInput.Text = txtInput.Text + "."
    End Sub

    Private Sub btnC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnC.Click
        'Clear the input value and result
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        txtResult.Text = ""
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        'Go back to main menu from Cook Form
        txtInput.Text = ""
        cbxOrigUnit.Text = ""
        Me.Close()
    End Sub

#End Region

    Private Sub btnEquals_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEquals.Click
        'Variables
        Dim mSvalue As Decimal 'Master subject value
        Dim mEvalue As Decimal 'Master equals value

        ' The IsNumeric test comes first so that the implicit String to Decimal conversion below
        ' does not fail; empty input goes straight to the Else message.
        If IsNumeric(txtInput.Text) = True Then
            ' Only OverflowException is caught, for example a digit string larger than Decimal can
            ' hold.
            Try
                'Set master subject value
                mSvalue = txtInput.Text

                'Execute event based on option selected from Cook combo box
                Select Case cbxOrigUnit.Text

                    ' Each Case string must match its combo box item exactly, double spaces included.
                    ' If the text is empty or matches no item, the error message is displayed.
                    Case "Cup (Metric)  >  Milli-Ltr"
                        ' For example, 2 metric cups becomes 2 * 250 = 500 millilitres; the next
                        ' case uses 0.004, which is 1/250.
                        mEvalue = mSvalue * 250

                    Case "Milli-Ltr  >  Cup (Metric)"
                        mEvalue = mSvalue * 0.004

                    Case "Cup (Metric)  >  Cup (US)"
                        ' This factor and the one in the reverse case multiply to about 1, so
                        ' converting there and back returns roughly the starting amount.
                        mEvalue = mSvalue * 1.0566882094

                    Case "Cup (US)  >  Cup (Metric)"
                        mEvalue = mSvalue * 0.946352946

                    Case "Tbl-Spoon  >  Tea-Spoon"
                        mEvalue = mSvalue * 3

                    Case "Tea-Spoon  >  Tbl-Spoon"
                        ' 0.33333333333 approximates 1/3, so 3 teaspoons gives 0.99999999999
                        ' rather than exactly 1.
                        mEvalue = mSvalue * 0.33333333333

                    Case Else
                        MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
                        ' Leaving here keeps whatever txtResult already showed, because the
                        ' display step below is skipped.
                        Exit Sub

                End Select

                'Display result
                txtResult.Text = mEvalue
            Catch ex As OverflowException
                MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
            End Try
        Else
            MsgBox("Please ensure input value is a number and that only a unit option from the drop down menu is selected", MsgBoxStyle.Information, "Error")
        End If
    End Sub

    Private Sub Transfer() Handles itemTransfer.Click
        ' The result text is copied as it is, so an empty result also empties the input.
        txtInput.Text = txtResult.Text
    End Sub

End Class
