Public Class frmADOtext

    Private Sub Donor2000BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Donor2000BindingNavigatorSaveItem.Click
        ' Validate writes the focused box's text to the row and EndEdit commits it; otherwise
        ' Update misses that edit.
        Me.Validate()
        Me.Donor2000BindingSource.EndEdit()
        Me.Donor2000TableAdapter.Update(Me.DonorDataSet.Donor2000)

    End Sub

    Private Sub frmADOtext_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Donor2000TableAdapter.Fill(Me.DonorDataSet.Donor2000)

    End Sub
End Class
