''' <summary>
''' Offers two actions: Back closes this form, and Disclaimer opens another form modally, blocking
''' here until that form closes.
''' </summary>
Public Class frmInfo

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnDisclaimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisclaimer.Click
        frmDisclaimer.ShowDialog()
    End Sub
End Class
