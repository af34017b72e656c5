Imports Syvoza.slBase
Imports Syvoza.slEtiq

''' <summary>
''' Example: opens the sort options, then the clear-labels confirmation for parcel labels and for plain labels,
''' and prints what each one gave back.
''' </summary>
Module Program

    Sub Main()
        Using frm As New frmOptEtiqSort
            Console.WriteLine("Sort options: {0}", frm.ShowDialog())
        End Using
        Console.WriteLine("Stored sort: {0}, group by store: {1}", CType(MyPoste.PrintEtiqSort, defs.PrintEtiqSort), MyPoste.PrintEtiqGroupByMag)
        For Each isColis In {True, False}
            Using frm As New frmDelEtiqConfirm
                Dim result = frm.ShowDialog(isColis)
                Console.WriteLine("Clear {0}labels: {1}, OnlyMyPoste: {2}", If(isColis, "parcel ", ""), result, frm.OnlyMyPoste)
            End Using
        Next
    End Sub

End Module
