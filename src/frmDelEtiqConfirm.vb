' Confirmation dialog for emptying the list of labels to print for the selected stores. ShowDialog
' picks the message from isColis before showing the form, and callers then read OnlyMyPoste. The
' checkbox state is kept between sessions through gDialogOptMgr.
Imports Syvoza.slBase
Public Class frmDelEtiqConfirm

    Public Overloads Function ShowDialog(ByVal isColis As Boolean) As Windows.Forms.DialogResult
        If isColis Then
            lblMessage.Text = "Voulez-vous vider la liste des etiquettes colis à imprimer pour les magasins sélectionnés ?"
        Else
            lblMessage.Text = My.Resources.TxtVoulezVousViderLaListeDesEtiquettesAImprimerPourLes
        End If
        ' The message is set before MyBase.ShowDialog, which blocks until the form closes.
        Return MyBase.ShowDialog()
    End Function

    Public ReadOnly Property OnlyMyPoste() As Boolean
        Get
            Return chkOnlyMyPoste.Checked
        End Get
    End Property

    Protected Overrides Sub SaveDialogOptions()
        MyBase.SaveDialogOptions()
        ' Stores the checkbox state so LoadDialogOptions can restore it the next time the dialog
        ' opens.
        gDialogOptMgr.SetOption(Me, chkOnlyMyPoste)
    End Sub

    Protected Overrides Sub LoadDialogOptions()
        MyBase.LoadDialogOptions()
        gDialogOptMgr.GetOption(Me, chkOnlyMyPoste, False)
    End Sub

End Class
