Imports Syvoza.slEtiq
Imports Xunit

Public Class DelEtiqConfirmTests

    <Fact>
    Public Sub AnswersWithTheMessageOfEachKind()
        ' Each case: parcel flag, button to click, expected result, expected message.
        For Each c In {(True, "btYes", DialogResult.Yes, "Voulez-vous vider la liste des etiquettes colis à imprimer pour les magasins sélectionnés ?"),
                       (False, "btNo", DialogResult.No, "Voulez-vous vider la liste des etiquettes à imprimer pour les magasins sélectionnés ?")}
            Using frm As New frmDelEtiqConfirm
                Dim message As String = Nothing
                ' Read inside Shown, after loading and before the click.
                OnShown(frm, c.Item2, Sub() message = Ctl(frm, "lblMessage").Text)
                Assert.Equal(c.Item3, frm.ShowDialog(c.Item1))
                Assert.Equal(c.Item4, message)
                Assert.NotNull(Ctl(frm, "pbMessage").Image)
            End Using
        Next
    End Sub

    ''' <summary>Opens the dialog, sets the box to check once shown, answers; returns the box's state when shown.</summary>
    Private Function Answer(ByVal button As String, ByVal check As Boolean) As Boolean
        Using frm As New frmDelEtiqConfirm
            ' State as loaded, before the test changes it.
            Dim restored As Boolean
            OnShown(frm, button, Sub()
                                     restored = frm.OnlyMyPoste
                                     Ctl(frm, "chkOnlyMyPoste").Checked = check
                                 End Sub)
            ' False opens the plain-label kind.
            frm.ShowDialog(False)
            Return restored
        End Using
    End Function

    <Fact>
    Public Sub RemembersOnlyMyPosteWhenAnsweredYes()
        Try
            ' Clears the stored dialog options so the first answer starts from the default;
            ' DeleteSetting throws ArgumentException when no such section exists yet.
            DeleteSetting("Syvoza", "frmDelEtiqConfirm")
        Catch ex As ArgumentException
        End Try
        ' Trace: the box starts unchecked and Yes stores it checked; No stores nothing, so it
        ' stays checked; Yes with it unchecked stores that, so the last run loads unchecked.
        Assert.False(Answer("btYes", True))
        Assert.True(Answer("btNo", False))
        Assert.True(Answer("btYes", False))
        Assert.False(Answer("btYes", False))
    End Sub

End Class
