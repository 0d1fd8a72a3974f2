Imports SQLdiffcode

Public Class SQLdiffcodeTests

    <Fact>
    Public Sub AllStudentsLoadsEveryStudentAndShowsTheFirst()
        UseDataCopy()
        Using form As New frmSQLdiff()
            form.Show()
            ' All must be pressed before the boxes are read; after it the first of the five rows,
            ' 1111, is shown.
            Press(form, "btnAll")
            Assert.Equal("1111", TextOf(form, "txtIdno"))
            Assert.Equal("John Smith", TextOf(form, "txtName"))
            Assert.Equal("CI", TextOf(form, "txtMajor"))
            Assert.Equal({"1111", "1212", "2345", "3456", "4567"}, IdnosShown(form))
        End Using
    End Sub

    <Fact>
    Public Sub CIStudentsLoadsOnlyMajorCIInPlaceOfTheRowsBefore()
        UseDataCopy()
        Using form As New frmSQLdiff()
            form.Show()
            Press(form, "btnAll")
            Press(form, "btnCI")
            ' CI replaces the loaded rows rather than adding to them, so only three of the five
            ' remain. Pressing All afterwards brings back all five.
            Assert.Equal({"1111", "2345", "4567"}, IdnosShown(form))
            Press(form, "btnAll")
            Assert.Equal(5, IdnosShown(form).Count)
        End Using
    End Sub

    <Fact>
    Public Sub FirstNextPreviousAndLastMoveThroughTheLoadedRows()
        UseDataCopy()
        Using form As New frmSQLdiff()
            form.Show()
            Press(form, "btnAll")
            ' Previous at the first row stays on 1111 rather than wrapping.
            Press(form, "btnPrevious")
            Assert.Equal("1111", TextOf(form, "txtIdno"))
            Press(form, "btnLast")
            Assert.Equal("4567", TextOf(form, "txtIdno"))
            Press(form, "btnPrevious")
            Assert.Equal("3456", TextOf(form, "txtIdno"))
            ' From 3456 the first Next reaches the last row, 4567, and the second wraps to 1111.
            Press(form, "btnNext")
            Press(form, "btnNext")
            Assert.Equal("1111", TextOf(form, "txtIdno"))
            Press(form, "btnNext")
            Press(form, "btnFirst")
            Assert.Equal("1111", TextOf(form, "txtIdno"))
        End Using
    End Sub

    ' Steps with Next from the first row until it wraps round to it again.
    Private Function IdnosShown(ByVal form As Form) As List(Of String)
        Dim idnos As New List(Of String)
        ' Starting from First makes the list order independent of where the form was. It also
        ' leaves the form back on the first row when the function returns.
        Press(form, "btnFirst")
        ' The loop stops only when Next comes back to the first id, so it depends on Next wrapping
        ' and on the ids being distinct.
        Do
            idnos.Add(TextOf(form, "txtIdno"))
            Press(form, "btnNext")
        Loop Until TextOf(form, "txtIdno") = idnos(0)
        Return idnos
    End Function

End Class
