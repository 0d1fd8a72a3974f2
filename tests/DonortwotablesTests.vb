Imports Donortwotables

Public Class DonortwotablesTests

    <Fact>
    Public Sub LoadShowsTheFirstDonorAndEveryDonation()
        UseDataCopy()
        Using form As New frmTwoTables()
            form.Show()
            Assert.Equal("11111", TextOf(form, "txtDIdno"))
            Assert.Equal("Stephen Daniels", TextOf(form, "txtDName"))
            ' Before any Match the grid shows all four donations, not only the donations of the
            ' donor on show.
            Assert.Equal(4, RowsShown(CType(form.Controls("dgdDonation"), DataGrid)))
        End Using
    End Sub

    <Fact>
    Public Sub NextWrapsAfterTheLastAndPreviousStopsAtTheFirst()
        UseDataCopy()
        Using form As New frmTwoTables()
            form.Show()
            ' Previous at the first donor stays there, while Next wraps from the last donor to the
            ' first.
            Press(form, "btnPrevious")
            Assert.Equal("11111", TextOf(form, "txtDIdno"))
            For Each expected As String In {"22222", "33333", "44444", "11111"}
                Press(form, "btnNext")
                Assert.Equal(expected, TextOf(form, "txtDIdno"))
            Next
            ' After the wrap the form is on 11111. Next goes to 22222 and Previous steps back to
            ' 11111.
            Press(form, "btnNext")
            Press(form, "btnPrevious")
            Assert.Equal("11111", TextOf(form, "txtDIdno"))
        End Using
    End Sub

    <Fact>
    Public Sub MatchShowsOnlyTheCurrentDonorsDonations()
        UseDataCopy()
        Using form As New frmTwoTables()
            form.Show()
            Dim grid As DataGrid = CType(form.Controls("dgdDonation"), DataGrid)
            Press(form, "btnNext")
            Press(form, "btnMatch")
            Assert.Equal(2, RowsShown(grid))
            ' The index is grid(row, column). Column 0 of both matched rows holds the donor id
            ' 22222.
            Assert.Equal("22222", grid(0, 0))
            Assert.Equal("22222", grid(1, 0))
            Press(form, "btnNext")
            Press(form, "btnMatch")
            ' The third donor, 33333, has no donations, so Match leaves the grid with no rows.
            Assert.Equal(0, RowsShown(grid))
        End Using
    End Sub

End Class
