' The data set that frmADOtext binds to, with the Donor2000 columns that the form shows, and the
' table adapter that fills it from donor.mdb and writes it back.
Public Class donorDataSet
    Inherits DataSet

    Public ReadOnly Donor2000 As New DataTable("Donor2000")

    Public Sub New()
        Donor2000.Columns.Add("DIdno", GetType(String))
        Donor2000.Columns.Add("DName", GetType(String))
        Donor2000.PrimaryKey = New DataColumn() {Donor2000.Columns("DIdno")}
        Tables.Add(Donor2000)
    End Sub
End Class

Namespace donorDataSetTableAdapters

    Public Class Donor2000TableAdapter

        Public ClearBeforeFill As Boolean

        Private ReadOnly adapter As New OleDb.OleDbDataAdapter("SELECT DIdno, DName FROM Donor2000", My.Settings.donorConnectionString)

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return adapter.Update(dataTable)
        End Function
    End Class

End Namespace
