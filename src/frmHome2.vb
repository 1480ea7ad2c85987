''' <summary>
''' A menu form whose buttons each open another form modally through its default instance, so this
''' form waits until that form closes; Back closes this form and Exit ends the whole application.
''' </summary>
Public Class frmHome2

    Private Sub btnInfo_Click(sender As System.Object, e As System.EventArgs) Handles btnInfo.Click
        frmInfo.ShowDialog()
    End Sub

    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        ' Application.Exit asks open forms to close, and the End that follows stops the process at
        ' once even if a form cancels its closing.
        Application.Exit()
        End
    End Sub

    Private Sub btnComp_Click(sender As System.Object, e As System.EventArgs) Handles btnComp.Click
        frmComp.ShowDialog()
    End Sub

    Private Sub btnForce_Click(sender As System.Object, e As System.EventArgs) Handles btnForce.Click
        frmForce.ShowDialog()
    End Sub

    Private Sub btnFrequency_Click(sender As System.Object, e As System.EventArgs) Handles btnFrequency.Click
        frmFrequency.ShowDialog()
    End Sub

    Private Sub btnVolume_Click(sender As System.Object, e As System.EventArgs) Handles btnVolume.Click
        frmVolume.ShowDialog()
    End Sub

    Private Sub btnWeight_Click(sender As System.Object, e As System.EventArgs) Handles btnWeight.Click
        frmWeight.ShowDialog()
    End Sub

    Private Sub btnNext_Click(sender As System.Object, e As System.EventArgs) Handles btnNext.Click
        ' Shown modally, so this handler does not return until frmHome3 is closed.
        frmHome3.ShowDialog()
    End Sub

    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
        ' Closing only this form ends its ShowDialog call if it was opened modally, handing
        ' control back to the form that showed it.
        Me.Close()
    End Sub

End Class
