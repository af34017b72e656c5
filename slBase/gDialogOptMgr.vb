''' <summary>
''' Keeps the state of a dialog's check boxes for this user, under the dialog's and the control's names.
''' </summary>
Public Module gDialogOptMgr

    Private Const AppName As String = "Syvoza"

    Public Sub SetOption(ByVal form As Form, ByVal checkBox As CheckBox)
        SaveSetting(AppName, form.Name, checkBox.Name, checkBox.Checked.ToString())
    End Sub

    Public Sub GetOption(ByVal form As Form, ByVal checkBox As CheckBox, ByVal defaultValue As Boolean)
        checkBox.Checked = CBool(GetSetting(AppName, form.Name, checkBox.Name, defaultValue.ToString()))
    End Sub

End Module
