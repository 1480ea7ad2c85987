''' <summary>
''' Works as a menu: each topic button opens another form as a modal dialog through that form's
''' default instance, so this form waits until the dialog closes. Back closes only this form, while
''' Exit shuts down the whole application.
''' </summary>
Public Class frmHome3

    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfo.Click
        frmInfo.ShowDialog()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Application.Exit asks every open form to close, and the End statement after it then
        ' stops the process at once.
        Application.Exit()
        End
    End Sub

    Private Sub btnAccel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccel.Click
        frmAccel.ShowDialog()
    End Sub

    Private Sub btnCook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCook.Click
        frmCook.ShowDialog()
    End Sub

    Private Sub btnEnergy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnergy.Click
        frmEnergy.ShowDialog()
    End Sub

    Private Sub btnPressure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPressure.Click
        frmPressure.ShowDialog()
    End Sub

    Private Sub btnTorque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTorque.Click
        frmTorque.ShowDialog()
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub
End Class
