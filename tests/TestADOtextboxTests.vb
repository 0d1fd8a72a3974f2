Imports TestADOtextbox

Public Class TestADOtextboxTests

    <Fact>
    Public Sub LoadShowsTheFirstDonor()
        ' UseDataCopy must run first, because StartForm points DataDirectory at the folder it
        ' returns before the form loads.
        Using form As frmADOtext = StartForm(UseDataCopy())
            Assert.Equal("11111", TextOf(form, "DIdnoTextBox"))
            Assert.Equal("Stephen Daniels", TextOf(form, "DNameTextBox"))
        End Using
    End Sub

    <Fact>
    Public Sub NavigatorMovesFirstPreviousNextAndLast()
        Using form As frmADOtext = StartForm(UseDataCopy())
            ' The count item reads "of N" for the N rows loaded, here the four donors.
            Assert.Equal("of 4", NavigatorText(form, "BindingNavigatorCountItem"))
            ' Each entry is the item to press, the 1-based position it should show and the donor
            ' id then shown. For example, MoveLast gives 4 and 44444, then MovePrevious gives 3
            ' and 33333.
            For Each move As String() In {({"MoveLast", "4", "44444"}), ({"MovePrevious", "3", "33333"}),
                                          ({"MoveFirst", "1", "11111"}), ({"MoveNext", "2", "22222"})}
                Navigate(form, "BindingNavigator" & move(0) & "Item")
                Assert.Equal(move(1), NavigatorText(form, "BindingNavigatorPositionItem"))
                Assert.Equal(move(2), TextOf(form, "DIdnoTextBox"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AddNewStartsAnEmptyRowAndDeleteRemovesTheCurrentOne()
        Using form As frmADOtext = StartForm(UseDataCopy())
            ' AddNew raises the count from 4 to 5 and moves to the new row, so both boxes are
            ' empty.
            Navigate(form, "BindingNavigatorAddNewItem")
            Assert.Equal("of 5", NavigatorText(form, "BindingNavigatorCountItem"))
            Assert.Equal("", TextOf(form, "DIdnoTextBox"))
            Assert.Equal("", TextOf(form, "DNameTextBox"))
            ' Deleting the row that was just added takes the count back to 4.
            Navigate(form, "BindingNavigatorDeleteItem")
            Assert.Equal("of 4", NavigatorText(form, "BindingNavigatorCountItem"))
            Navigate(form, "BindingNavigatorMoveFirstItem")
            ' Deleting the first donor leaves the form on the new first row, 22222, with three
            ' rows left.
            Navigate(form, "BindingNavigatorDeleteItem")
            Assert.Equal("of 3", NavigatorText(form, "BindingNavigatorCountItem"))
            Assert.Equal("22222", TextOf(form, "DIdnoTextBox"))
        End Using
    End Sub

    <Fact>
    Public Sub SaveDataWritesEditsAddedAndDeletedRowsToDonorMdb()
        Dim folder As String = UseDataCopy()
        Using form As frmADOtext = StartForm(folder)
            ' The edit is to the first donor. Moving on commits it before the second donor, 22222,
            ' is deleted.
            Type(form, "DNameTextBox", "Steve Daniels")
            Navigate(form, "BindingNavigatorMoveNextItem")
            Navigate(form, "BindingNavigatorDeleteItem")
            Navigate(form, "BindingNavigatorAddNewItem")
            Type(form, "DIdnoTextBox", "55555")
            Type(form, "DNameTextBox", "Rosa Lima")
            ' All three changes (the edited name, the deletion and the added 55555) must reach the
            ' file for the second start to read them back.
            Navigate(form, "Donor2000BindingNavigatorSaveItem")
        End Using
        ' The next start reads donor.mdb again.
        Using form As frmADOtext = StartForm(folder)
            Dim donors As New List(Of String)
            ' Reading four rows and then checking the count shows both that 22222 is gone and that
            ' no other row was added.
            For row As Integer = 1 To 4
                donors.Add(TextOf(form, "DIdnoTextBox") & " " & TextOf(form, "DNameTextBox"))
                Navigate(form, "BindingNavigatorMoveNextItem")
            Next
            Assert.Equal("of 4", NavigatorText(form, "BindingNavigatorCountItem"))
            Assert.Equal({"11111 Steve Daniels", "33333 Susan Ash", "44444 Ann Costa", "55555 Rosa Lima"}, donors)
        End Using
    End Sub

    ' |DataDirectory| in the connection string names the folder with the copy of donor.mdb.
    Private Function StartForm(ByVal folder As String) As frmADOtext
        ' This is set before the form is made because the adapter resolves |DataDirectory| to a
        ' file path when it is constructed, not on each fill.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Dim form As New frmADOtext()
        form.Show()
        Return form
    End Function

    Private Sub Navigate(ByVal form As Form, ByVal item As String)
        ' The navigator's buttons are ToolStrip items rather than controls, so they are looked up
        ' in Items by name and clicked there.
        CType(form.Controls("Donor2000BindingNavigator"), ToolStrip).Items(item).PerformClick()
    End Sub

    Private Function NavigatorText(ByVal form As Form, ByVal item As String) As String
        Return CType(form.Controls("Donor2000BindingNavigator"), ToolStrip).Items(item).Text
    End Function

    ' Goes into the box and types, as a user does; leaving it or saving takes the text over.
    Private Sub Type(ByVal form As Form, ByVal box As String, ByVal text As String)
        ' Making the box active first means the next move or save leaves it, and leaving it is
        ' when the typed text is taken into the row.
        form.ActiveControl = form.Controls(box)
        form.Controls(box).Text = text
    End Sub

End Class
