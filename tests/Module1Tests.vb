''' <summary>
''' Checks the starting shape of shared module-level state.
''' </summary>
Public Class Module1Tests

    <Fact>
    Public Sub TablesHoldIndexes0To65535AndStringsStartAsNothing()
        For Each tbl In {RK_Search.out_tbl, RK_Search.search_SAKI_tbl, RK_Search.ng_tbl, RK_Search.file_tbl}
            ' An upper bound of 65535 gives each table 65536 slots.
            Assert.Equal(65535, tbl.GetUpperBound(0))
        Next
        Assert.Null(RK_Search.temp1_path)
    End Sub
End Class
