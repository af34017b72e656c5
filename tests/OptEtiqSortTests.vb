Imports Syvoza.slBase
Imports Syvoza.slBase.defs
Imports Syvoza.slEtiq
Imports Xunit

Public Class OptEtiqSortTests

    ''' <summary>
    ''' Same file MyPoste reads, so SetPoste controls what the dialog loads.
    ''' </summary>
    Private ReadOnly PosteFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Poste.ini")

    Private Sub SetPoste(ByVal type As String, ByVal sort As Integer, ByVal groupByMag As Boolean)
        ' Rewrites the whole file, so every test starts from exactly these three keys.
        IO.File.WriteAllLines(PosteFile, {"Type=" & type, "PrintEtiqSort=" & sort, "PrintEtiqGroupByMag=" & groupByMag})
    End Sub

    ''' <summary>Opens the dialog, lets act run once it is shown, clicks button; returns the dialog.</summary>
    Private Function Run(ByVal button As String, ByVal act As Action(Of frmOptEtiqSort)) As frmOptEtiqSort
        Dim frm As New frmOptEtiqSort
        ' act runs in Shown, after OnLoad has applied the stored options.
        OnShown(frm, button, Sub() act(frm))
        frm.ShowDialog()
        Return frm
    End Function

    <Fact>
    Public Sub OkStoresTheCheckedSort()
        ' model is 3, which the dialog shows by checking rbMod.
        SetPoste("Central", PrintEtiqSort.model, False)
        Dim wasChecked As Boolean
        Dim frm = Run("btOK", Sub(f)
                                  wasChecked = Ctl(f, "rbMod").Checked
                                  Ctl(f, "rbCat").Checked = True
                              End Sub)
        Assert.True(wasChecked)
        ' The dialog gets its own icon, not the default form icon.
        Assert.NotSame(New Form().Icon, frm.Icon)
        Assert.Equal(PrintEtiqSort.cat, CType(MyPoste.PrintEtiqSort, PrintEtiqSort))
        ' cat reaches the file as its integer, 5.
        Assert.Contains("PrintEtiqSort=5", IO.File.ReadAllLines(PosteFile))
    End Sub

    <Fact>
    Public Sub UndefinedOrUnknownSortAndCancel()
        ' Both 0 (nothing stored) and idArt open with rbCode checked, and OK stores idArt.
        For Each sort In {PrintEtiqSort.undefined, PrintEtiqSort.idArt}
            SetPoste("Central", sort, False)
            Dim checkedCode As Boolean
            Run("btOK", Sub(f) checkedCode = Ctl(f, "rbCode").Checked)
            Assert.True(checkedCode)
            Assert.Equal(PrintEtiqSort.idArt, CType(MyPoste.PrintEtiqSort, PrintEtiqSort))
        Next

        ' 99 matches no sort: no button is checked and OK leaves 99 stored.
        SetPoste("Central", 99, False)
        Dim anyChecked As Boolean
        Run("btOK", Sub(f) anyChecked = {"rbId", "rbCode", "rbMod", "rbCat", "rbFourn"}.Any(Function(n) Ctl(f, n).Checked))
        Assert.False(anyChecked)
        Assert.Equal(99, MyPoste.PrintEtiqSort)

        SetPoste("Central", PrintEtiqSort.id, False)
        ' The Cancel answer leaves both the stored sort and the group setting unchanged.
        Run("btCancel", Sub(f)
                            Ctl(f, "rbFourn").Checked = True
                            Ctl(f, "chkGroupByMag").Checked = True
                        End Sub)
        Assert.Equal(PrintEtiqSort.id, CType(MyPoste.PrintEtiqSort, PrintEtiqSort))
        Assert.False(MyPoste.PrintEtiqGroupByMag)
    End Sub

    <Fact>
    Public Sub GroupByMagDependsOnTheWorkstation()
        ' A Caisse workstation hides the group box.
        SetPoste("Caisse", PrintEtiqSort.id, True)
        Dim visible As Boolean = True
        Run("btOK", Sub(f) visible = Ctl(f, "chkGroupByMag").Visible)
        Assert.False(visible)

        ' On Central the box loads checked from the file, and OK stores it unchecked.
        SetPoste("Central", PrintEtiqSort.id, True)
        Dim checked As Boolean
        Run("btOK", Sub(f)
                        checked = Ctl(f, "chkGroupByMag").Checked
                        Ctl(f, "chkGroupByMag").Checked = False
                    End Sub)
        Assert.True(checked)
        Assert.False(MyPoste.PrintEtiqGroupByMag)

        ' On Magasin, checking the box and pressing OK still leaves false stored.
        SetPoste("Magasin", PrintEtiqSort.id, False)
        Run("btOK", Sub(f) Ctl(f, "chkGroupByMag").Checked = True)
        Assert.False(MyPoste.PrintEtiqGroupByMag)
    End Sub

End Class
