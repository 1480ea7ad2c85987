''' <summary>
''' Form whose only handled event, the back button's click, closes the form.
''' </summary>
Public Class frmDisclaimer

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

End Class
