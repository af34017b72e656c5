' Lets the user choose how this workstation's labels are sorted and whether they are grouped by
' store, stored in MyPoste. On load the form fills its controls from MyPoste, and OK writes the
' choices back to it.
Imports C1.Win.C1Ribbon
Imports Syvoza.slBase
Imports Syvoza.slBase.defs

Public Class frmOptEtiqSort

    Private Sub frmOptEtiqSort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetIcon(My.Resources.EtiqOpt_16)

        ' On a caisse workstation, store grouping is not offered.
        If MyPoste.IsCaisse Then
            chkGroupByMag.Visible = False
        Else
            chkGroupByMag.Checked = MyPoste.PrintEtiqGroupByMag
        End If

        ' Both undefined and idArt select rbCode, so an unset sort is shown as code order and
        ' saved as idArt on OK.
        Select Case CType(MyPoste.PrintEtiqSort, PrintEtiqSort)
            Case PrintEtiqSort.undefined, PrintEtiqSort.idArt : rbCode.Checked = True
            Case PrintEtiqSort.id : rbId.Checked = True
            Case PrintEtiqSort.model : rbMod.Checked = True
            Case PrintEtiqSort.fourn : rbFourn.Checked = True
            Case PrintEtiqSort.cat : rbCat.Checked = True
        End Select
    End Sub

    Private Sub btOK_Click(sender As Object, e As EventArgs) Handles btOK.Click
        ' The grouping flag is saved only on a central workstation.
        If MyPoste.IsCentral Then MyPoste.PrintEtiqGroupByMag = chkGroupByMag.Checked
        ' If no radio button is checked, PrintEtiqSort keeps its previous value.
        If rbId.Checked Then
            MyPoste.PrintEtiqSort = PrintEtiqSort.id
        ElseIf rbCode.Checked Then
            MyPoste.PrintEtiqSort = PrintEtiqSort.idArt
        ElseIf rbMod.Checked Then
            MyPoste.PrintEtiqSort = PrintEtiqSort.model
        ElseIf rbCat.Checked Then
            MyPoste.PrintEtiqSort = PrintEtiqSort.cat
        ElseIf rbFourn.Checked Then
            MyPoste.PrintEtiqSort = PrintEtiqSort.fourn
        End If
    End Sub

End Class
