Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a user would: clicks on their picture buttons, and closes the modal window
''' that a click opens.
''' </summary>
Module Ui

    Private ReadOnly OnClick As MethodInfo = GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic)

    Function Screen(ByVal name As String) As Form
        Return CType(Activator.CreateInstance(GetType(frmSplash).Assembly.GetType("mConvert." & name)), Form)
    End Function

    Sub Press(ByVal form As Form, ByVal ParamArray buttons() As String)
        For Each name As String In buttons
            OnClick.Invoke(form.Controls(name), New Object() {EventArgs.Empty})
        Next
    End Sub

    ''' <summary>Presses the keypad button of each character: digits, and "." for btnDecimal.</summary>
    Sub Type(ByVal form As Form, ByVal keys As String)
        For Each key As Char In keys
            Press(form, If(key = "."c, "btnDecimal", "btn" & key))
        Next
    End Sub

    ''' <summary>Runs the action and returns the modal window that it opened, closed again; Nothing if none opened.</summary>
    Function Modal(ByVal action As Action) As Form
        Dim opened As Form = Nothing
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick, Sub()
                                   opened = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                   If opened IsNot Nothing Then
                                       watch.Stop()
                                       opened.Close()
                                   End If
                               End Sub
        watch.Start()
        Try
            action()
        Finally
            watch.Dispose()
        End Try
        Return opened
    End Function

End Module
