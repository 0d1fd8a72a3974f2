''' <summary>
''' Loads the Donor2000 table from donor.mdb into a DataTable when the form opens, then shows one
''' donor's id and name at a time. The shared rowIndx is the cursor: Read Next advances it with
''' wraparound, Find moves it to a matching row, and FillTextBoxes displays whatever row it points
''' at.
''' </summary>
Public Class frmDonorCode

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Dim donorDT As New DataTable
    Dim rowIndx As Integer
    Private Sub frmDonorCode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim currentFolder As String = System.Environment.CurrentDirectory
        ' The file is looked up in the process's current directory, so starting the program from
        ' elsewhere changes which database opens.
        Dim strProvider As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & currentFolder & "\donor.mdb"
        Dim strSelectCmd As String = "Select * from Donor2000"
        Dim adoDonorDataAdapter As OleDb.OleDbDataAdapter
        adoDonorDataAdapter = New OleDb.OleDbDataAdapter(strSelectCmd, strProvider)
        adoDonorDataAdapter.Fill(donorDT)
        adoDonorDataAdapter.Dispose()
        ' rowIndx starts at 0, so the first donor shows; an empty table would fail here.
        FillTextBoxes()
    End Sub
    Public Sub FillTextBoxes()
        txtDIdno.Text = CStr(donorDT.Rows(rowIndx)("DIdno"))
        txtDName.Text = CStr(donorDT.Rows(rowIndx)("DName"))
    End Sub

    Private Sub btnReadNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadNext.Click
        ' After the last donor, Read Next wraps to the first.
        If rowIndx < donorDT.Rows.Count - 1 Then
            rowIndx = rowIndx + 1
            FillTextBoxes()
        Else
            rowIndx = 0
            FillTextBoxes()
        End If
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Dim blnFound As Boolean = False
        Dim indx As Integer
        Dim nameToFind As String
        nameToFind = InputBox("Enter name you are searching for", "Search")
        While indx < donorDT.Rows.Count And blnFound = False
            ' The first exact match wins; on a miss rowIndx keeps its old value, so Read Next
            ' continues from the donor shown before.
            If CStr(donorDT.Rows(indx)("DName")) = nameToFind Then
                blnFound = True
                rowIndx = indx
            Else
                indx = indx + 1
            End If
        End While
        If blnFound = True Then
            FillTextBoxes()
        Else
            txtDIdno.Text = ""
            txtDName.Text = "Name Not Found"
        End If
    End Sub
End Class
