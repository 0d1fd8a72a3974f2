Imports DonorFind

Public Class DonorFindTests

    <Fact>
    Public Sub LoadShowsTheFirstDonorAndReadNextWrapsAfterTheLast()
        ' Each test starts from a fresh copy of the database files, so a move or edit in one test
        ' cannot change what another test reads.
        UseDataCopy()
        Using form As New frmDonorCode()
            form.Show()
            Assert.Equal("11111", TextOf(form, "txtDIdno"))
            Assert.Equal("Stephen Daniels", TextOf(form, "txtDName"))
            ' There are four donors. Three presses of Read Next step from 22222 to 44444, and the
            ' fourth wraps back to 11111.
            For Each expected As String In {"22222", "33333", "44444", "11111"}
                Press(form, "btnReadNext")
                Assert.Equal(expected, TextOf(form, "txtDIdno"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub FindShowsTheNamedDonorOrNameNotFound()
        UseDataCopy()
        Using form As New frmDonorCode()
            form.Show()
            ' AnswerSearch only queues a handler on Application.Idle, so it must be called before
            ' the press that opens the Search box.
            AnswerSearch("Susan Ash")
            Press(form, "btnFind")
            Assert.Equal("33333", TextOf(form, "txtDIdno"))
            Assert.Equal("Susan Ash", TextOf(form, "txtDName"))

            AnswerSearch("Nobody")
            Press(form, "btnFind")
            ' On a miss the id box is emptied and the name box holds the message in place of a
            ' name.
            Assert.Equal("", TextOf(form, "txtDIdno"))
            Assert.Equal("Name Not Found", TextOf(form, "txtDName"))
            ' A miss keeps the place, so Read Next goes on after the donor found before.
            Press(form, "btnReadNext")
            Assert.Equal("44444", TextOf(form, "txtDIdno"))
        End Using
    End Sub

    ' Types the answer into the next Search box that InputBox shows, and presses OK.
    Private Sub AnswerSearch(ByVal answer As String)
        ' The caption picks the InputBox out of the open forms, which holds one text box; OK is
        ' told apart from the other buttons by its text.
        WhenOpen(Function(f) f.Text = "Search", Sub(box)
                                                    box.Controls.OfType(Of TextBox)().Single().Text = answer
                                                    box.Controls.OfType(Of Button)().Single(Function(b) b.Text = "OK").PerformClick()
                                                End Sub)
    End Sub

End Class
