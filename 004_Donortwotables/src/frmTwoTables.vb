' Loads donors and their donations from an Access database in the current directory into one
' shared DataSet. It then shows one donor at a time in text boxes, with all donations in the grid.
' rowIndx, shared by the navigation buttons, picks the donor row, and Match narrows the grid to
' that donor's donations.
Imports System.Data.OleDb
Public Class frmTwoTables

    Dim conDonorDB, sqlDonor, sqlDonation, sqlMatchDonation As String

    Dim donorDS As DataSet = New DataSet()
    ''' <summary>
    ''' Index of the shown row in the donor table; it starts at 0.
    ''' </summary>
    Dim rowIndx As Integer

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    Private Sub frmTwoTables_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' connects and sets up command objects.

        Dim folderstring As String

        folderstring = System.Environment.CurrentDirectory ' Gets current directory.

        'The database is in the same folder as the application.
        conDonorDB = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & _
        folderstring & "\donor.mdb"

        ' SQL statements for obtaining donor and donation information.

        sqlDonor = "Select DIdno, DName from Donor2000"

        sqlDonation = "Select DIdno, DDriveNo, DDateCont, DAmtCont from " & _
        "Donation2000 order by DIdno"

        Dim donorAdapter As New OleDbDataAdapter(sqlDonor, conDonorDB)
        Dim donationAdapter As New OleDbDataAdapter(sqlDonation, conDonorDB)


        ' Donor2000 is filled first, so it becomes Tables(0), which FillTextBoxes and the
        ' navigation code rely on.
        donorAdapter.Fill(donorDS, "Donor2000")
        donationAdapter.Fill(donorDS, "Donation2000")

        ' At least one donor row must exist, or Rows(rowIndx) fails.
        FillTextBoxes()

        dgdDonation.DataSource = donorDS.Tables("Donation2000")

        'Removes adapters from memory.
        donorAdapter.Dispose()

        donationAdapter.Dispose()

    End Sub

    Sub FillTextBoxes()

        txtDIdno.Text = donorDS.Tables(0).Rows(rowIndx).Item("DIdno")
        txtDName.Text = donorDS.Tables(0).Rows(rowIndx).Item("DName")

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        ' Wraps around: with 3 donors, index 2 goes back to 0.
        If rowIndx < donorDS.Tables(0).Rows.Count - 1 Then
            rowIndx = rowIndx + 1
            FillTextBoxes()
        Else
            rowIndx = 0
            FillTextBoxes()
        End If

    End Sub

    Private Sub btnMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMatch.Click

        Dim filterstring As String
        Dim donationView As DataView

        ' Doubling quotes keeps an id inside the literal, so O'B becomes 'O''B'.
        filterstring = "DIdno = '" & txtDIdno.Text.Replace("'", "''") & "'"

        donationView = New DataView(donorDS.Tables("Donation2000"), _
        filterstring, "DIdno", DataViewRowState.CurrentRows)

        ' The grid stays filtered after moving to another donor until Match is pressed again.
        dgdDonation.DataSource = donationView

    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ' At the first row it stays there instead of wrapping.
        If rowIndx = 0 Then
            FillTextBoxes()
        Else
            rowIndx = rowIndx - 1
            FillTextBoxes()
        End If
    End Sub
End Class
