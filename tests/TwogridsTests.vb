Imports twogrids

Public Class TwogridsTests

    <Fact>
    Public Sub LoadFillsTheDonorGridAndTheDonationGridByDIdno()
        UseDataCopy()
        Using form As New frm2grids()
            form.Show()
            Dim donors As DataGrid = CType(form.Controls("grdDonor"), DataGrid)
            Dim donations As DataGrid = CType(form.Controls("grdDonation"), DataGrid)
            Assert.Equal(4, RowsShown(donors))
            ' The donor grid is bound straight to a DataTable, and its columns must be these four
            ' in this order.
            Assert.Equal({"DIdno", "DName", "DCity", "DState"}, CType(donors.DataSource, DataTable).Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
            ' Row 0, column 2 is the first donor's DCity.
            Assert.Equal("Fall River", donors(0, 2))
            Assert.Equal(4, RowsShown(donations))
            ' Column 0 of each donation row is its donor id: 22222 has two donations, 33333 has
            ' none, and 11111 and 44444 have one each.
            Assert.Equal({"11111", "22222", "22222", "44444"}, Enumerable.Range(0, 4).Select(Function(row) CStr(donations(row, 0))))
        End Using
    End Sub

    <Fact>
    Public Sub ProcessShowsOnlyTheCurrentDonorsDonations()
        UseDataCopy()
        Using form As New frm2grids()
            form.Show()
            Dim donors As DataGrid = CType(form.Controls("grdDonor"), DataGrid)
            Dim donations As DataGrid = CType(form.Controls("grdDonation"), DataGrid)
            ' DataGridCell takes (row, column). Row 1 is donor 22222, so Process should leave that
            ' donor's two donations.
            donors.CurrentCell = New DataGridCell(1, 0)
            Press(form, "btnProcess")
            Assert.Equal(2, RowsShown(donations))
            ' The second shown row must also belong to 22222.
            Assert.Equal("22222", donations(1, 0))
            ' Row 2 is donor 33333, which has no donations, so the grid empties.
            donors.CurrentCell = New DataGridCell(2, 0)
            Press(form, "btnProcess")
            Assert.Equal(0, RowsShown(donations))
            ' Any cell of the donor's row will do, and typed apostrophes stay inside the filter.
            donors(1, 1) = "Carl O'Hersey"
            donors.CurrentCell = New DataGridCell(1, 1)
            Press(form, "btnProcess")
            Assert.Equal(2, RowsShown(donations))
            ' An id containing an apostrophe matches no donation, so the grid shows no rows rather
            ' than failing.
            donors(2, 0) = "33'333"
            donors.CurrentCell = New DataGridCell(2, 0)
            Press(form, "btnProcess")
            Assert.Equal(0, RowsShown(donations))
            ' Row 4 lies past the four donor rows, and Process with it current shows no donations.
            donors.CurrentCell = New DataGridCell(4, 1)
            Press(form, "btnProcess")
            Assert.Equal(0, RowsShown(donations))
        End Using
    End Sub

End Class
