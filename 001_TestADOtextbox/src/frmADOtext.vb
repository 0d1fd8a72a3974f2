Public Class frmADOtext

    Private Sub Donor2000BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Donor2000BindingNavigatorSaveItem.Click
        ' ValidateChildren writes the boxes' text to the row (Mono's Validate does nothing) and
        ' EndEdit commits it; otherwise Update misses that edit.
        Me.ValidateChildren()
        Me.Donor2000BindingSource.EndEdit()
        Me.Donor2000TableAdapter.Update(Me.DonorDataSet.Donor2000)

    End Sub

    Private Sub frmADOtext_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Donor2000TableAdapter.Fill(Me.DonorDataSet.Donor2000)

    End Sub

    ' Mono's BindingNavigator moves and adds without validating first, which loses the text
    ' typed into a box; this handler runs before the navigator's own.
    Private Sub NavigatorItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveNextItem.Click, BindingNavigatorMoveLastItem.Click, BindingNavigatorAddNewItem.Click
        Me.ValidateChildren()

    End Sub

    ' Mono's BindingSource.AddNew keeps the old position; Add new moves to the new row.
    Private Sub Donor2000BindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Donor2000BindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then Me.Donor2000BindingSource.Position = e.NewIndex

    End Sub
End Class
