''' <summary>Drives a dialog as a user would: acts on it once it is shown, then clicks one of its buttons.</summary>
Friend Module Dialogs

    Friend Function Ctl(ByVal form As Form, ByVal name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    Friend Sub OnShown(ByVal form As Form, ByVal button As String, ByVal act As Action)
        AddHandler form.Shown, Sub()
                                   act()
                                   Ctl(form, button).PerformClick()
                               End Sub
    End Sub

End Module
