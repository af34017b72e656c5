''' <summary>
''' Base of the dialogs: loads their options when they open and saves them when they close with OK or Yes.
''' </summary>
Public Class frmBaseDlg
    Inherits C1.Win.C1Ribbon.C1RibbonForm

    Protected Overridable Sub LoadDialogOptions()
    End Sub

    Protected Overridable Sub SaveDialogOptions()
    End Sub

    Public Sub SetIcon(ByVal image As Bitmap)
        Icon = Drawing.Icon.FromHandle(image.GetHicon())
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        LoadDialogOptions()
        MyBase.OnLoad(e)
    End Sub

    Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
        If DialogResult = DialogResult.OK OrElse DialogResult = DialogResult.Yes Then SaveDialogOptions()
        MyBase.OnFormClosed(e)
    End Sub

End Class
