Partial Class frmTwoTables
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtDIdno As System.Windows.Forms.TextBox
    Friend WithEvents txtDName As System.Windows.Forms.TextBox
    Friend WithEvents btnMatch As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents dgdDonation As System.Windows.Forms.DataGrid
    Friend WithEvents btnPrevious As System.Windows.Forms.Button

#Region " Windows Form Designer generated code "

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtDIdno = New System.Windows.Forms.TextBox
        Me.txtDName = New System.Windows.Forms.TextBox
        Me.dgdDonation = New System.Windows.Forms.DataGrid
        Me.btnMatch = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnPrevious = New System.Windows.Forms.Button
        CType(Me.dgdDonation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDIdno
        '
        Me.txtDIdno.Location = New System.Drawing.Point(8, 8)
        Me.txtDIdno.Name = "txtDIdno"
        Me.txtDIdno.Size = New System.Drawing.Size(72, 20)
        Me.txtDIdno.TabIndex = 0
        Me.txtDIdno.Text = ""
        '
        'txtDName
        '
        Me.txtDName.Location = New System.Drawing.Point(8, 32)
        Me.txtDName.Name = "txtDName"
        Me.txtDName.Size = New System.Drawing.Size(136, 20)
        Me.txtDName.TabIndex = 1
        Me.txtDName.Text = ""
        '
        'dgdDonation
        '
        Me.dgdDonation.DataMember = ""
        Me.dgdDonation.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgdDonation.Location = New System.Drawing.Point(16, 64)
        Me.dgdDonation.Name = "dgdDonation"
        Me.dgdDonation.Size = New System.Drawing.Size(352, 176)
        Me.dgdDonation.TabIndex = 2
        '
        'btnMatch
        '
        Me.btnMatch.Location = New System.Drawing.Point(296, 16)
        Me.btnMatch.Name = "btnMatch"
        Me.btnMatch.Size = New System.Drawing.Size(72, 24)
        Me.btnMatch.TabIndex = 3
        Me.btnMatch.Text = "Match"
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(200, 8)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(72, 24)
        Me.btnNext.TabIndex = 4
        Me.btnNext.Text = "Next"
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(200, 32)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(72, 24)
        Me.btnPrevious.TabIndex = 5
        Me.btnPrevious.Text = "Previous"
        '
        'frmTwoTables
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(384, 266)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnMatch)
        Me.Controls.Add(Me.dgdDonation)
        Me.Controls.Add(Me.txtDName)
        Me.Controls.Add(Me.txtDIdno)
        Me.Name = "frmTwoTables"
        Me.Text = "Two Tables"
        CType(Me.dgdDonation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
