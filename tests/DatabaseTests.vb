''' <summary>
''' Checks two database paths against the live schema. First, rmdb.getSeed hands out consecutive
''' numbers for the TMP_ORD key. Second, the typed adapter for tblloctblmst round-trips a row. That
''' test inserts a uniquely named table and relies on the batch update writing the generated tblid
''' back into the row. It then edits the row, refills and deletes it, each time by that key.
''' </summary>
Public Class DatabaseTests
    <Fact>
    Public Sub GetSeedReturnsTheCurrentNumberAndGrowsIt()
        Dim db As New rmdb
        Dim first As Long = db.getSeed("TMP_ORD")
        Assert.Equal(first + 1, db.getSeed("TMP_ORD"))
    End Sub

    <Fact>
    Public Sub TableAdapterBatchesReturnTheNewKeyAndUpdateAndDeleteIt()
        Dim adapter As New rmsDataSet1tblconfigTableAdapters.tblloctblmstTableAdapter
        Dim ds As New rmsDataSet1tblconfig
        Dim name As String = "T" & DateTime.Now.Ticks
        Dim row = ds.tblloctblmst.AddtblloctblmstRow(name, 0, 1)
        adapter.Update(ds.tblloctblmst)
        Assert.True(row.tblid > 0)
        Dim id As Decimal = row.tblid

        row.tblname = name & "x"
        adapter.Update(ds.tblloctblmst)
        adapter.Fill(ds.tblloctblmst, 1)
        Assert.Equal(name & "x", ds.tblloctblmst.FindBytblid(id).tblname)

        ds.tblloctblmst.FindBytblid(id).Delete()
        adapter.Update(ds.tblloctblmst)
        adapter.Fill(ds.tblloctblmst)
        Assert.Null(ds.tblloctblmst.FindBytblid(id))
    End Sub
End Class
