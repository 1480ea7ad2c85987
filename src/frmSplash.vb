''' <summary>
''' Shows the splash form first, then switches to the home form on the timer's first tick.
''' </summary>
Public Class frmSplash
    Public Shared Sub Main()
        Application.Run(My.Forms.frmSplash)
    End Sub

    Private Sub tmrSplash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSplash.Tick
        My.Forms.frmHome.Show()
        ' Hidden rather than closed, since closing the form passed to Application.Run ends the
        ' application.
        Me.Visible = False
        tmrSplash.Enabled = False
    End Sub

End Class
