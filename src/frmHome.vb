''' <summary>
''' Menu form whose buttons each open one other form modally through its Visual Basic default
''' instance, so this form waits until that form closes; the exit button ends the whole application
''' instead.
''' </summary>
Public Class frmHome

    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfo.Click
        frmInfo.ShowDialog()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Closes every open form and ends the message loop, rather than closing only this form.
        Application.Exit()
    End Sub
    Private Sub btnArea_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnArea.Click
        frmArea.ShowDialog()

    End Sub

    Private Sub btnLength_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLength.Click
        frmLength.ShowDialog()
    End Sub

    Private Sub btnPower_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPower.Click
        frmPower.ShowDialog()

    End Sub

    Private Sub btnTemp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTemp.Click
        frmTemp.ShowDialog()

    End Sub
    Private Sub btnVelocity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVelocity.Click
        frmVelocity.ShowDialog()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' frmHome2 is shown modally over this form, which stays open beneath it and carries on
        ' once it is closed.
        frmHome2.ShowDialog()
    End Sub
End Class
