Imports System.Data
Imports System.Data.OleDb


Public Class frm2grids

    Private conDonorDB As String
    Private donorDS As New DataSet
    Private sqlDonor As String, sqlDonation As String, sqlMatchDonation As String
    Private rowIndx As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Shared Sub Main()
        Application.Run(frm2grids)

    End Sub

    Private Sub frm2grids_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strDir As String
        
        ' donor.mdb must sit in the working directory the program starts in.
        strDir = System.Environment.CurrentDirectory
        conDonorDB = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & strDir & "\donor.mdb"

        sqlDonor = "Select DIdno, DName, DCity, DState from Donor2000"
        sqlDonation = "Select DIdno, DDriveNo, DDateCont, DAmtCont from " & _
                   "Donation2000 order by DIdno"

        Dim adpDonor As New OleDbDataAdapter(sqlDonor, conDonorDB)
        Dim adpDonation As New OleDbDataAdapter(sqlDonation, conDonorDB)

        adpDonor.Fill(donorDS, "Donor2000")
        adpDonation.Fill(donorDS, "Donation2000")

        ' Tables(0) and Tables(1) follow the Fill order above; swapping those calls swaps the
        ' grids.
        grdDonor.DataSource = donorDS.Tables(0)
        grdDonation.DataSource = donorDS.Tables(1)

    End Sub


    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click

        Dim str As String, sqlWhere As String
        Dim donationView As DataView

        ' Reads the DIdno cell of the current row, whichever of its cells is current; the empty
        ' new row gives "". Apostrophes are doubled so they cannot end the quoted literal in the
        ' filter expression.
        str = grdDonor(grdDonor.CurrentCell.RowNumber, 0).ToString()
        sqlWhere = "DIdno = '" & str.Replace("'", "''") & "'"

        ' Filters rows already loaded, without querying the database again.
        donationView = New DataView(donorDS.Tables("Donation2000"), _
               sqlWhere, "DIdno", DataViewRowState.CurrentRows)

        grdDonation.DataSource = donationView

    End Sub


End Class
