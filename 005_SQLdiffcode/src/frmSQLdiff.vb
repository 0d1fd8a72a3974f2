' Loads student records from an Access file in the working directory into one shared DataTable,
' then shows one row at a time in three text boxes. Both load buttons refill the table and reset
' the position to the first row. The navigation buttons change rowIndx and then call FillTextBoxes
' to copy that row's fields into the boxes. Next wraps from the last row back to the first, while
' Previous stops at the first.
Imports System.Windows.Forms
Imports System.Data

Public Class frmSQLdiff

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(My.Forms.frmSQLdiff)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Shared by every handler, so a filtered load replaces what the other buttons move through.
    ''' </summary>
    Dim stuDT As New DataTable
    ''' <summary>
    ''' Index of the displayed row, and it can become -1 when the table is empty.
    ''' </summary>
    Dim rowIndx As Integer

    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.Click
        'Using Ado connection, Fill a datatable
        Dim dir As String = System.Environment.CurrentDirectory
        Dim cs As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & dir & "\stu2000.mdb"
        Dim cmdStr As String = "Select * from tablestu"
        Dim mydataadpt As New OleDb.OleDbDataAdapter(cmdStr, cs)

        ' Without this, Fill would add the new query's rows to those already loaded.
        stuDT.Clear()
        mydataadpt.Fill(stuDT)
        rowIndx = 0
        FillTextBoxes()
    End Sub
    Public Sub FillTextBoxes()
        ' Out-of-range positions leave the boxes showing their previous text, for example before
        ' any load or after an empty result.
        If rowIndx < 0 OrElse rowIndx >= stuDT.Rows.Count Then Exit Sub
        txtIdno.Text = stuDT.Rows(rowIndx)("Idno")
        txtName.Text = stuDT.Rows(rowIndx)("Name")
        txtMajor.Text = stuDT.Rows(rowIndx)("Major")
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' With 5 rows, index 4 wraps to 0, and otherwise it advances by one.
        If rowIndx < stuDT.Rows.Count - 1 Then
            rowIndx += 1
            FillTextBoxes()
        Else
            rowIndx = 0
            FillTextBoxes()
        End If
    End Sub

    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        rowIndx = 0
        FillTextBoxes()

    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        ' An empty table gives -1 here, which FillTextBoxes ignores.
        rowIndx = stuDT.Rows.Count - 1
        FillTextBoxes()
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        If rowIndx > 0 Then
            rowIndx -= 1
            FillTextBoxes()
        Else
            rowIndx = 0
            FillTextBoxes()
        End If
    End Sub

    Private Sub btnCI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCI.Click
        'Using Ado connection, Fill a datatable
        Dim dir As String = System.Environment.CurrentDirectory
        Dim cs As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & dir & "\stu2000.mdb"
        ' The only difference from btnAll is this filter on major.
        Dim cmdStr As String = "Select * from tablestu where major = 'CI'"
        Dim mydataadpt As New OleDb.OleDbDataAdapter(cmdStr, cs)

        stuDT.Clear()
        mydataadpt.Fill(stuDT)
        rowIndx = 0
        FillTextBoxes()
    End Sub
End Class
