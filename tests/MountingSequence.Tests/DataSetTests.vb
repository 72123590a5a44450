''' <summary>
''' Stores two KITTING rows with SQL inserts, fills the typed dataset's KITTING table through its
''' adapter, and checks that the later row by part number returns the inserted values.
''' </summary>
Public Class DataSetTests
    ''' <summary>KITTING rows stored through the server come back through the typed dataset's adapter.</summary>
    Public Shared Sub KittingAdapterFillsStoredRows()
        For Each part In {"DS-PN-1", "DS-PN-2"}
            Exec("INSERT INTO KITTING VALUES(@p0,@p1,@p2,@p3,@p4,@p5,GETDATE(),@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13)",
                 "DSREV", part, "desc " & part, 2.0, 500.0, "admin", 4.0, "F1", "DSACC", "M1", "DSMODEL", "SMT", "2", "100")
        Next
        Dim ds As New Mounting_Sequence.DorvoNix
        Dim adapter As New Mounting_Sequence.DorvoNixTableAdapters.KITTINGTableAdapter With {.ClearBeforeFill = True}
        adapter.Fill(ds.KITTING)
        Dim rows = ds.KITTING.Rows.Cast(Of Mounting_Sequence.DorvoNix.KITTINGRow)().Where(Function(r) r.REV = "DSREV").OrderBy(Function(r) r.PARTNO).ToList()
        Same(2, rows.Count, "rows")
        Same("DS-PN-2", rows(1).PARTNO, "PARTNO")
        Same("desc DS-PN-2", rows(1).DESC1, "DESC1")
        Same(500.0, rows(1).SPQ, "SPQ")
        Same("DSMODEL", rows(1).MODEL, "MODEL")
        Same("100", rows(1).EOH, "EOH")
        ' GETDATE() in the insert set KITTINGDATE, so only its date part is compared with today.
        Same(Date.Today, rows(1).KITTINGDATE.Date, "KITTINGDATE")
    End Sub
End Class
